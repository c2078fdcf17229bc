Partial Class FamilyNOAReport_ZENROVEX_TALREVANSpanish
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_TALREVANSpanish))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Header2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Box179 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box371 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label374 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label186 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label369 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label367 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label157 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label158 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text161 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line163 = New GrapeCity.ActiveReports.SectionReportModel.Line()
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
        Me.txtOtherDistributionDesc = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text199 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label180 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label189 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label190 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNOADate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line192 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line195 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label198 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label202 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label205 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label397 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label398 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label399 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label400 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line401 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label194 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line402 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtAppealDate2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label405 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label406 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label407 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label408 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label183 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label182 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label416 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Footer2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Header4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SubReport1 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Footer4 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Header4_25 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line151 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtHoursText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label150 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Footer4_25 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Header4_5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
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
        Me.Footer4_5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Header3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label378 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label377 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Footer3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Header5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtReason = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label227 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label228 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Footer5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Header5_5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Text270 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label264 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label265 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label266 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line267 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line268 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line269 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text272 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label274 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Footer5_5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Header6 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label277 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label278 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label279 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Footer6 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Header6_5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label388 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label383 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label390 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label385 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label381 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label384 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label391 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Text320 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label321 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label322 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label323 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label324 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label325 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label326 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label327 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label328 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text332 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label334 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label365 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line310 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line311 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line312 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line313 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line314 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label380 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label382 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label386 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label387 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Footer6_5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        CType(Me.Label374, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label369, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label367, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text161, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtOtherDistributionDesc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOADate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label205, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label397, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label398, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label399, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label400, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAppealDate2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label405, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label406, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label407, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label408, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label416, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label377, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtReason, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text270, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label265, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label266, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text272, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label274, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label277, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label278, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label388, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label390, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label385, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label381, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label384, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label391, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Text320, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label321, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label322, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label323, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label324, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label325, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label328, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text332, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label334, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label380, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label382, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label386, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label387, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'Header2
        '
        Me.Header2.BackColor = System.Drawing.Color.White
        Me.Header2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box179, Me.Box371, Me.Label374, Me.Label186, Me.Label369, Me.Label367, Me.Label157, Me.Label158, Me.Text161, Me.Line163, Me.Label169, Me.Label176, Me.Text177, Me.Line178, Me.Label219, Me.Label220, Me.Label165, Me.Label167, Me.Label171, Me.Label173, Me.Label175, Me.txtOtherDistributionDesc, Me.Text199, Me.Label180, Me.Label189, Me.Label190, Me.txtNOADate, Me.Line192, Me.Line195, Me.Label198, Me.Label202, Me.Label205, Me.Label210, Me.Text211, Me.Text213, Me.Text214, Me.txtCityState, Me.txtZipCode, Me.Text217, Me.txtCityStateZip, Me.Box393, Me.txtAppealDate1, Me.Line395, Me.Label396, Me.Label397, Me.Label398, Me.Label399, Me.Label400, Me.Line401, Me.Label194, Me.Line402, Me.txtAppealDate2, Me.Label405, Me.Label406, Me.Label407, Me.Label408, Me.Label183, Me.Label182, Me.Label416, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8})
        Me.Header2.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.Header2.Height = 4.041667!
        Me.Header2.KeepTogether = True
        Me.Header2.Name = "Header2"
        '
        'Box179
        '
        Me.Box179.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box179.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box179.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box179.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box179.Height = 1.625!
        Me.Box179.Left = 0.0!
        Me.Box179.LineWeight = 0.0!
        Me.Box179.Name = "Box179"
        Me.Box179.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box179.Tag = ""
        Me.Box179.Top = 2.167!
        Me.Box179.Width = 4.458333!
        '
        'Box371
        '
        Me.Box371.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box371.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box371.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box371.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box371.Height = 1.625!
        Me.Box371.Left = 4.458!
        Me.Box371.LineWeight = 0.0!
        Me.Box371.Name = "Box371"
        Me.Box371.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box371.Tag = ""
        Me.Box371.Top = 2.167!
        Me.Box371.Width = 3.541667!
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
        Me.Label374.Top = 3.791667!
        Me.Label374.Width = 8.0!
        '
        'Label186
        '
        Me.Label186.Height = 0.1666667!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 4.65625!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label186.Tag = ""
        Me.Label186.Text = "Primera clase"
        Me.Label186.Top = 2.958333!
        Me.Label186.Width = 1.84375!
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
        Me.Label369.Top = 1.0!
        Me.Label369.Width = 4.25!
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
        Me.Label367.Top = 1.0!
        Me.Label367.Width = 3.75!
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
        Me.Label157.Top = 0.7916667!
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
        Me.Label158.Top = 1.0!
        Me.Label158.Width = 1.833333!
        '
        'Text161
        '
        Me.Text161.DataField = "CertStartDate"
        Me.Text161.Height = 0.1666667!
        Me.Text161.Left = 2.239583!
        Me.Text161.Name = "Text161"
        Me.Text161.OutputFormat = "MM/dd/yyyy"
        Me.Text161.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" & _
            "-align: left"
        Me.Text161.Tag = ""
        Me.Text161.Text = "CertStartDate"
        Me.Text161.Top = 1.166667!
        Me.Text161.Width = 1.375!
        '
        'Line163
        '
        Me.Line163.Height = 0.0!
        Me.Line163.Left = 2.25!
        Me.Line163.LineWeight = 0.0!
        Me.Line163.Name = "Line163"
        Me.Line163.Tag = ""
        Me.Line163.Top = 1.333333!
        Me.Line163.Width = 1.354167!
        Me.Line163.X1 = 2.25!
        Me.Line163.X2 = 3.604167!
        Me.Line163.Y1 = 1.333333!
        Me.Line163.Y2 = 1.333333!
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
        Me.Label169.Top = 1.0!
        Me.Label169.Width = 2.291667!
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
        Me.Label176.Top = 1.770833!
        Me.Label176.Width = 1.84375!
        '
        'Text177
        '
        Me.Text177.DataField = "EffectiveDate"
        Me.Text177.Height = 0.1666667!
        Me.Text177.Left = 5.770833!
        Me.Text177.Name = "Text177"
        Me.Text177.OutputFormat = "MM/dd/yyyy"
        Me.Text177.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" & _
            "-align: left"
        Me.Text177.Tag = ""
        Me.Text177.Text = "EffectiveDate"
        Me.Text177.Top = 1.770833!
        Me.Text177.Width = 1.375!
        '
        'Line178
        '
        Me.Line178.Height = 0.0!
        Me.Line178.Left = 5.75!
        Me.Line178.LineWeight = 0.0!
        Me.Line178.Name = "Line178"
        Me.Line178.Tag = ""
        Me.Line178.Top = 1.9375!
        Me.Line178.Width = 1.354167!
        Me.Line178.X1 = 5.75!
        Me.Line178.X2 = 7.104167!
        Me.Line178.Y1 = 1.9375!
        Me.Line178.Y2 = 1.9375!
        '
        'Label219
        '
        Me.Label219.Height = 0.1979167!
        Me.Label219.HyperLink = Nothing
        Me.Label219.Left = 0.0!
        Me.Label219.Name = "Label219"
        Me.Label219.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label219.Tag = ""
        Me.Label219.Text = "4. Servicios de cuidado infantil aprobados"
        Me.Label219.Top = 3.791667!
        Me.Label219.Width = 3.083333!
        '
        'Label220
        '
        Me.Label220.Height = 0.15625!
        Me.Label220.HyperLink = Nothing
        Me.Label220.Left = 2.875!
        Me.Label220.Name = "Label220"
        Me.Label220.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label220.Tag = ""
        Me.Label220.Text = "(Complete toda la información de los menores de edad aprobados para recibir los se" & _
            "rvicios.)"
        Me.Label220.Top = 3.8125!
        Me.Label220.Width = 5.041667!
        '
        'Label165
        '
        Me.Label165.Height = 0.15625!
        Me.Label165.HyperLink = Nothing
        Me.Label165.Left = 0.2395833!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label165.Tag = ""
        Me.Label165.Text = "Servicios aprobados que comenzarán:"
        Me.Label165.Top = 1.166667!
        Me.Label165.Width = 1.96875!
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
        Me.Label167.Top = 1.375!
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
        Me.Label171.Text = "Cambio en el servicio"
        Me.Label171.Top = 1.208333!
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
        Me.Label173.Top = 1.395833!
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
        Me.Label175.Top = 1.583333!
        Me.Label175.Width = 2.385417!
        '
        'txtOtherDistributionDesc
        '
        Me.txtOtherDistributionDesc.DataField = "OtherDistributionDesc"
        Me.txtOtherDistributionDesc.DistinctField = ""
        Me.txtOtherDistributionDesc.Height = 0.1666667!
        Me.txtOtherDistributionDesc.Left = 5.083333!
        Me.txtOtherDistributionDesc.Name = "txtOtherDistributionDesc"
        Me.txtOtherDistributionDesc.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" & _
            "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtOtherDistributionDesc.SummaryGroup = ""
        Me.txtOtherDistributionDesc.Tag = ""
        Me.txtOtherDistributionDesc.Text = "OtherDistributionDesc"
        Me.txtOtherDistributionDesc.Top = 3.125!
        Me.txtOtherDistributionDesc.Width = 1.375!
        '
        'Text199
        '
        Me.Text199.DataField = "TrackingNumber"
        Me.Text199.Height = 0.1666667!
        Me.Text199.Left = 5.25!
        Me.Text199.Name = "Text199"
        Me.Text199.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" & _
            "-align: left"
        Me.Text199.Tag = ""
        Me.Text199.Text = "TrackingNumber"
        Me.Text199.Top = 3.552083!
        Me.Text199.Width = 1.375!
        '
        'Label180
        '
        Me.Label180.Height = 0.1979167!
        Me.Label180.HyperLink = Nothing
        Me.Label180.Left = 4.5!
        Me.Label180.Name = "Label180"
        Me.Label180.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label180.Tag = ""
        Me.Label180.Text = "3. Distribución del aviso"
        Me.Label180.Top = 2.208333!
        Me.Label180.Width = 3.166667!
        '
        'Label189
        '
        Me.Label189.Height = 0.1666667!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 4.5!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label189.Tag = ""
        Me.Label189.Text = "Aviso enviado por correo:"
        Me.Label189.Top = 2.770833!
        Me.Label189.Width = 1.416667!
        '
        'Label190
        '
        Me.Label190.Height = 0.15625!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 4.489583!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label190.Tag = ""
        Me.Label190.Text = "Fecha de entrega o envío por correo del aviso:"
        Me.Label190.Top = 3.34375!
        Me.Label190.Width = 2.416667!
        '
        'txtNOADate
        '
        Me.txtNOADate.DataField = "GiveDate"
        Me.txtNOADate.DistinctField = ""
        Me.txtNOADate.Height = 0.1666667!
        Me.txtNOADate.Left = 6.854167!
        Me.txtNOADate.Name = "txtNOADate"
        Me.txtNOADate.OutputFormat = "MM/dd/yyyy"
        Me.txtNOADate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" & _
            "-align: left"
        Me.txtNOADate.SummaryGroup = ""
        Me.txtNOADate.Tag = ""
        Me.txtNOADate.Text = "GiveDate"
        Me.txtNOADate.Top = 3.34375!
        Me.txtNOADate.Width = 1.104167!
        '
        'Line192
        '
        Me.Line192.Height = 0.0!
        Me.Line192.Left = 6.864583!
        Me.Line192.LineWeight = 0.0!
        Me.Line192.Name = "Line192"
        Me.Line192.Tag = ""
        Me.Line192.Top = 3.520833!
        Me.Line192.Width = 1.083334!
        Me.Line192.X1 = 6.864583!
        Me.Line192.X2 = 7.947917!
        Me.Line192.Y1 = 3.520833!
        Me.Line192.Y2 = 3.520833!
        '
        'Line195
        '
        Me.Line195.Height = 0.0!
        Me.Line195.Left = 5.083333!
        Me.Line195.LineWeight = 0.0!
        Me.Line195.Name = "Line195"
        Me.Line195.Tag = ""
        Me.Line195.Top = 3.291667!
        Me.Line195.Width = 1.354167!
        Me.Line195.X1 = 5.083333!
        Me.Line195.X2 = 6.4375!
        Me.Line195.Y1 = 3.291667!
        Me.Line195.Y2 = 3.291667!
        '
        'Label198
        '
        Me.Label198.Height = 0.15625!
        Me.Label198.HyperLink = Nothing
        Me.Label198.Left = 4.489583!
        Me.Label198.Name = "Label198"
        Me.Label198.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label198.Tag = ""
        Me.Label198.Text = "No. de control"
        Me.Label198.Top = 3.552083!
        Me.Label198.Width = 0.7604167!
        '
        'Label202
        '
        Me.Label202.Height = 0.1979167!
        Me.Label202.HyperLink = Nothing
        Me.Label202.Left = 0.0!
        Me.Label202.Name = "Label202"
        Me.Label202.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label202.Tag = ""
        Me.Label202.Text = "2. Información del padre/madre/cuidador(a)"
        Me.Label202.Top = 2.208333!
        Me.Label202.Width = 3.666667!
        '
        'Label205
        '
        Me.Label205.Height = 0.1458333!
        Me.Label205.HyperLink = Nothing
        Me.Label205.Left = 0.0!
        Me.Label205.Name = "Label205"
        Me.Label205.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label205.Tag = ""
        Me.Label205.Text = "Padre/madre/cuidador(a) A"
        Me.Label205.Top = 2.447917!
        Me.Label205.Width = 1.323!
        '
        'Label210
        '
        Me.Label210.Height = 0.125!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 0.0!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label210.Tag = ""
        Me.Label210.Text = "Teléfono"
        Me.Label210.Top = 3.125!
        Me.Label210.Width = 0.7083333!
        '
        'Text211
        '
        Me.Text211.DataField = "FamilyName"
        Me.Text211.Height = 0.1666667!
        Me.Text211.Left = 0.05208333!
        Me.Text211.Name = "Text211"
        Me.Text211.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text211.Tag = ""
        Me.Text211.Text = "FamilyName"
        Me.Text211.Top = 2.59375!
        Me.Text211.Width = 2.114583!
        '
        'Text213
        '
        Me.Text213.DataField = "SecondaryName"
        Me.Text213.Height = 0.1666667!
        Me.Text213.Left = 2.239583!
        Me.Text213.Name = "Text213"
        Me.Text213.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text213.Tag = ""
        Me.Text213.Text = "SecondaryName"
        Me.Text213.Top = 2.583333!
        Me.Text213.Width = 2.135417!
        '
        'Text214
        '
        Me.Text214.DataField = "StreetAddress"
        Me.Text214.Height = 0.1666667!
        Me.Text214.Left = 0.05208333!
        Me.Text214.Name = "Text214"
        Me.Text214.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text214.Tag = ""
        Me.Text214.Text = "StreetAddress"
        Me.Text214.Top = 2.760417!
        Me.Text214.Width = 2.114583!
        '
        'txtCityState
        '
        Me.txtCityState.DataField = "CityState"
        Me.txtCityState.Height = 0.1666667!
        Me.txtCityState.Left = 2.625!
        Me.txtCityState.Name = "txtCityState"
        Me.txtCityState.Style = "background-color: #00CCFF; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: left"
        Me.txtCityState.Tag = ""
        Me.txtCityState.Text = "CityState"
        Me.txtCityState.Top = 3.208333!
        Me.txtCityState.Visible = False
        Me.txtCityState.Width = 0.4583333!
        '
        'txtZipCode
        '
        Me.txtZipCode.DataField = "ZipCode"
        Me.txtZipCode.Height = 0.1666667!
        Me.txtZipCode.Left = 3.208333!
        Me.txtZipCode.Name = "txtZipCode"
        Me.txtZipCode.Style = "background-color: #00CCFF; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: left"
        Me.txtZipCode.Tag = ""
        Me.txtZipCode.Text = "ZipCode"
        Me.txtZipCode.Top = 3.208333!
        Me.txtZipCode.Visible = False
        Me.txtZipCode.Width = 0.5!
        '
        'Text217
        '
        Me.Text217.DataField = "PrimaryHomePhone"
        Me.Text217.Height = 0.1666667!
        Me.Text217.Left = 0.05208333!
        Me.Text217.Name = "Text217"
        Me.Text217.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left"
        Me.Text217.Tag = ""
        Me.Text217.Text = "=FormatField([PrimaryHomePhone],""PhoneNumber"")"
        Me.Text217.Top = 3.25!
        Me.Text217.Width = 2.114583!
        '
        'txtCityStateZip
        '
        Me.txtCityStateZip.DataField = "CityStateZip"
        Me.txtCityStateZip.Height = 0.1666667!
        Me.txtCityStateZip.Left = 0.05208333!
        Me.txtCityStateZip.Name = "txtCityStateZip"
        Me.txtCityStateZip.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtCityStateZip.Tag = ""
        Me.txtCityStateZip.Text = "CityStateZip"
        Me.txtCityStateZip.Top = 2.916667!
        Me.txtCityStateZip.Width = 2.114583!
        '
        'Box393
        '
        Me.Box393.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box393.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box393.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box393.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box393.Height = 0.2083333!
        Me.Box393.Left = 0.0!
        Me.Box393.LineWeight = 0.0!
        Me.Box393.Name = "Box393"
        Me.Box393.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box393.Tag = ""
        Me.Box393.Top = 0.7916667!
        Me.Box393.Width = 8.0!
        '
        'txtAppealDate1
        '
        Me.txtAppealDate1.DataField = "AppealDate1"
        Me.txtAppealDate1.Height = 0.1666667!
        Me.txtAppealDate1.Left = 2.125!
        Me.txtAppealDate1.Name = "txtAppealDate1"
        Me.txtAppealDate1.OutputFormat = "MM/dd/yyyy"
        Me.txtAppealDate1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" & _
            "-align: left"
        Me.txtAppealDate1.Tag = ""
        Me.txtAppealDate1.Text = "AppealDate1"
        Me.txtAppealDate1.Top = 1.541667!
        Me.txtAppealDate1.Width = 1.375!
        '
        'Line395
        '
        Me.Line395.Height = 0.0!
        Me.Line395.Left = 2.135417!
        Me.Line395.LineWeight = 0.0!
        Me.Line395.Name = "Line395"
        Me.Line395.Tag = ""
        Me.Line395.Top = 1.708333!
        Me.Line395.Width = 1.354166!
        Me.Line395.X1 = 2.135417!
        Me.Line395.X2 = 3.489583!
        Me.Line395.Y1 = 1.708333!
        Me.Line395.Y2 = 1.708333!
        '
        'Label396
        '
        Me.Label396.Height = 0.15625!
        Me.Label396.HyperLink = Nothing
        Me.Label396.Left = 0.2395833!
        Me.Label396.Name = "Label396"
        Me.Label396.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label396.Tag = ""
        Me.Label396.Text = "Si apela, debe presentarla  antes del:"
        Me.Label396.Top = 1.541667!
        Me.Label396.Width = 1.916667!
        '
        'Label397
        '
        Me.Label397.Height = 0.15625!
        Me.Label397.HyperLink = Nothing
        Me.Label397.Left = 2.729167!
        Me.Label397.Name = "Label397"
        Me.Label397.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label397.Tag = ""
        Me.Label397.Text = "Fecha"
        Me.Label397.Top = 1.333333!
        Me.Label397.Width = 0.3645833!
        '
        'Label398
        '
        Me.Label398.Height = 0.1458333!
        Me.Label398.HyperLink = Nothing
        Me.Label398.Left = 2.614583!
        Me.Label398.Name = "Label398"
        Me.Label398.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label398.Tag = ""
        Me.Label398.Text = "Fecha"
        Me.Label398.Top = 1.71875!
        Me.Label398.Width = 0.3645833!
        '
        'Label399
        '
        Me.Label399.Height = 0.15625!
        Me.Label399.HyperLink = Nothing
        Me.Label399.Left = 0.0625!
        Me.Label399.Name = "Label399"
        Me.Label399.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label399.Tag = ""
        Me.Label399.Text = "(Nota: Las instrucciones para la apelación se encuentran en el reverso.)"
        Me.Label399.Top = 1.854167!
        Me.Label399.Width = 3.635417!
        '
        'Label400
        '
        Me.Label400.Height = 0.15625!
        Me.Label400.HyperLink = Nothing
        Me.Label400.Left = 3.833333!
        Me.Label400.Name = "Label400"
        Me.Label400.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label400.Tag = ""
        Me.Label400.Text = "Si se realiza una apelación, debe presentarla antes del:"
        Me.Label400.Top = 1.958333!
        Me.Label400.Width = 2.8125!
        '
        'Line401
        '
        Me.Line401.Height = 0.0!
        Me.Line401.Left = 6.708333!
        Me.Line401.LineWeight = 0.0!
        Me.Line401.Name = "Line401"
        Me.Line401.Tag = ""
        Me.Line401.Top = 2.125!
        Me.Line401.Width = 1.270834!
        Me.Line401.X1 = 6.708333!
        Me.Line401.X2 = 7.979167!
        Me.Line401.Y1 = 2.125!
        Me.Line401.Y2 = 2.125!
        '
        'Label194
        '
        Me.Label194.Height = 0.1666667!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 4.65625!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label194.Tag = ""
        Me.Label194.Text = "Otro:"
        Me.Label194.Top = 3.125!
        Me.Label194.Width = 0.4270833!
        '
        'Line402
        '
        Me.Line402.Height = 0.0!
        Me.Line402.Left = 5.25!
        Me.Line402.LineWeight = 0.0!
        Me.Line402.Name = "Line402"
        Me.Line402.Tag = ""
        Me.Line402.Top = 3.71875!
        Me.Line402.Width = 1.385417!
        Me.Line402.X1 = 5.25!
        Me.Line402.X2 = 6.635417!
        Me.Line402.Y1 = 3.71875!
        Me.Line402.Y2 = 3.71875!
        '
        'txtAppealDate2
        '
        Me.txtAppealDate2.DataField = "AppealDate2"
        Me.txtAppealDate2.Height = 0.1666667!
        Me.txtAppealDate2.Left = 6.729167!
        Me.txtAppealDate2.Name = "txtAppealDate2"
        Me.txtAppealDate2.OutputFormat = "MM/dd/yyyy"
        Me.txtAppealDate2.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" & _
            "-align: left"
        Me.txtAppealDate2.Tag = ""
        Me.txtAppealDate2.Text = "AppealDate2"
        Me.txtAppealDate2.Top = 1.958333!
        Me.txtAppealDate2.Width = 1.25!
        '
        'Label405
        '
        Me.Label405.Height = 0.15625!
        Me.Label405.HyperLink = Nothing
        Me.Label405.Left = 0.0!
        Me.Label405.Name = "Label405"
        Me.Label405.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label405.Tag = ""
        Me.Label405.Text = "ZENROVEX Child Development Division, Notice of Action Translation (2014)"
        Me.Label405.Top = 0.0!
        Me.Label405.Width = 3.979167!
        '
        'Label406
        '
        Me.Label406.Height = 0.1666667!
        Me.Label406.HyperLink = Nothing
        Me.Label406.Left = 0.0!
        Me.Label406.Name = "Label406"
        Me.Label406.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label406.Tag = ""
        Me.Label406.Text = "T11-396 Spanish, Page 1 of 3"
        Me.Label406.Top = 0.1666667!
        Me.Label406.Width = 3.833333!
        '
        'Label407
        '
        Me.Label407.Height = 0.2604167!
        Me.Label407.HyperLink = Nothing
        Me.Label407.Left = 0.0!
        Me.Label407.Name = "Label407"
        Me.Label407.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.Label407.Tag = ""
        Me.Label407.Text = "NOTICE OF ACTION"
        Me.Label407.Top = 0.375!
        Me.Label407.Width = 2.333333!
        '
        'Label408
        '
        Me.Label408.Height = 0.1354167!
        Me.Label408.HyperLink = Nothing
        Me.Label408.Left = 0.0!
        Me.Label408.Name = "Label408"
        Me.Label408.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label408.Tag = ""
        Me.Label408.Text = "Form CD-7617 (Rev. 06/14)"
        Me.Label408.Top = 0.5729167!
        Me.Label408.Width = 2.614583!
        '
        'Label183
        '
        Me.Label183.Height = 0.15625!
        Me.Label183.HyperLink = Nothing
        Me.Label183.Left = 5.34375!
        Me.Label183.Name = "Label183"
        Me.Label183.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label183.Tag = ""
        Me.Label183.Text = "Iniciales del destinatario: __________________"
        Me.Label183.Top = 2.5625!
        Me.Label183.Width = 2.53125!
        '
        'Label182
        '
        Me.Label182.Height = 0.2916667!
        Me.Label182.HyperLink = Nothing
        Me.Label182.Left = 4.65625!
        Me.Label182.Name = "Label182"
        Me.Label182.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label182.Tag = ""
        Me.Label182.Text = "Aviso entregado al padre/madre/   cuidador(a)"
        Me.Label182.Top = 2.416667!
        Me.Label182.Width = 1.96875!
        '
        'Label416
        '
        Me.Label416.Height = 0.1458333!
        Me.Label416.HyperLink = Nothing
        Me.Label416.Left = 2.208333!
        Me.Label416.Name = "Label416"
        Me.Label416.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label416.Tag = ""
        Me.Label416.Text = "Padre/madre/cuidador(a) B"
        Me.Label416.Top = 2.458333!
        Me.Label416.Width = 1.301667!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "InitialApproval"
        Me.CheckBox1.Height = 0.1667!
        Me.CheckBox1.Left = 0.0833!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.Top = 1.1875!
        Me.CheckBox1.Width = 0.1806!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "Denied"
        Me.CheckBox2.Height = 0.1667!
        Me.CheckBox2.Left = 0.0833!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.Top = 1.3958!
        Me.CheckBox2.Width = 0.1806!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "Change"
        Me.CheckBox3.Height = 0.1667!
        Me.CheckBox3.Left = 3.8333!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.Top = 1.2292!
        Me.CheckBox3.Width = 0.1806!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "Terminated"
        Me.CheckBox4.Height = 0.1667!
        Me.CheckBox4.Left = 3.8333!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox4.Top = 1.4167!
        Me.CheckBox4.Width = 0.1806!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "DelinquentFee"
        Me.CheckBox5.Height = 0.1667!
        Me.CheckBox5.Left = 3.833!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = "CheckBox5"
        Me.CheckBox5.Top = 1.6042!
        Me.CheckBox5.Width = 0.1806!
        '
        'CheckBox6
        '
        Me.CheckBox6.DataField = "Given"
        Me.CheckBox6.Height = 0.1667!
        Me.CheckBox6.Left = 4.5!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = "CheckBox6"
        Me.CheckBox6.Top = 2.4375!
        Me.CheckBox6.Width = 0.1806!
        '
        'CheckBox7
        '
        Me.CheckBox7.DataField = "Mailed"
        Me.CheckBox7.Height = 0.1667!
        Me.CheckBox7.Left = 4.5!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = "CheckBox7"
        Me.CheckBox7.Top = 2.9792!
        Me.CheckBox7.Width = 0.1806!
        '
        'CheckBox8
        '
        Me.CheckBox8.DataField = "OtherDistribution"
        Me.CheckBox8.Height = 0.1667!
        Me.CheckBox8.Left = 4.5!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = "CheckBox8"
        Me.CheckBox8.Top = 3.1458!
        Me.CheckBox8.Width = 0.1806!
        '
        'Footer2
        '
        Me.Footer2.Height = 0.0!
        Me.Footer2.Name = "Footer2"
        Me.Footer2.Visible = False
        '
        'Header4
        '
        Me.Header4.CanShrink = True
        Me.Header4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubReport1})
        Me.Header4.Height = 1.333333!
        Me.Header4.KeepTogether = True
        Me.Header4.Name = "Header4"
        '
        'SubReport1
        '
        Me.SubReport1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubReport1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubReport1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubReport1.CloseBorder = False
        Me.SubReport1.Height = 1.375!
        Me.SubReport1.Left = 0.0!
        Me.SubReport1.Name = "SubReport1"
        Me.SubReport1.Report = Nothing
        Me.SubReport1.ReportName = "FamilyNOAReport_ZENROVEX_Default_ChildrenSchedule"
        Me.SubReport1.Top = 0.0!
        Me.SubReport1.Width = 8.0!
        '
        'Footer4
        '
        Me.Footer4.Height = 0.0!
        Me.Footer4.Name = "Footer4"
        Me.Footer4.Visible = False
        '
        'Header4_25
        '
        Me.Header4_25.CanShrink = True
        Me.Header4_25.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line151, Me.txtHoursText, Me.Label150})
        Me.Header4_25.Height = 0.4166667!
        Me.Header4_25.KeepTogether = True
        Me.Header4_25.Name = "Header4_25"
        '
        'Line151
        '
        Me.Line151.Height = 0.4166667!
        Me.Line151.Left = 0.495139!
        Me.Line151.LineWeight = 0.0!
        Me.Line151.Name = "Line151"
        Me.Line151.Tag = ""
        Me.Line151.Top = 0.0!
        Me.Line151.Width = 0.0!
        Me.Line151.X1 = 0.495139!
        Me.Line151.X2 = 0.495139!
        Me.Line151.Y1 = 0.0!
        Me.Line151.Y2 = 0.4166667!
        '
        'txtHoursText
        '
        Me.txtHoursText.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHoursText.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHoursText.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHoursText.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHoursText.DataField = "HoursText"
        Me.txtHoursText.Height = 0.4166667!
        Me.txtHoursText.Left = 0.495139!
        Me.txtHoursText.Name = "txtHoursText"
        Me.txtHoursText.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" & _
            "t-align: left"
        Me.txtHoursText.Tag = ""
        Me.txtHoursText.Text = "HoursText"
        Me.txtHoursText.Top = 0.0!
        Me.txtHoursText.Width = 7.5!
        '
        'Label150
        '
        Me.Label150.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label150.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label150.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label150.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label150.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Height = 0.4166667!
        Me.Label150.HyperLink = Nothing
        Me.Label150.Left = 0.0!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "color: Black; font-weight: normal; text-align: center"
        Me.Label150.Tag = ""
        Me.Label150.Text = "Hours" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Memo:"
        Me.Label150.Top = 0.0!
        Me.Label150.Width = 0.5!
        '
        'Footer4_25
        '
        Me.Footer4_25.Height = 0.0!
        Me.Footer4_25.Name = "Footer4_25"
        Me.Footer4_25.Visible = False
        '
        'Header4_5
        '
        Me.Header4_5.CanGrow = False
        Me.Header4_5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFamilyID_FeeHeader, Me.txtEffectiveDate_FeeHeader, Me.Label376, Me.txtPHour, Me.txtPScDay, Me.txtPVacDay, Me.lblFamilyFee, Me.lblHourly, Me.lblPTDaily, Me.lblFTDaily, Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection})
        Me.Header4_5.Height = 0.7125001!
        Me.Header4_5.KeepTogether = True
        Me.Header4_5.Name = "Header4_5"
        '
        'txtFamilyID_FeeHeader
        '
        Me.txtFamilyID_FeeHeader.DataField = "FamilyID"
        Me.txtFamilyID_FeeHeader.Height = 0.1666667!
        Me.txtFamilyID_FeeHeader.Left = 0.0!
        Me.txtFamilyID_FeeHeader.Name = "txtFamilyID_FeeHeader"
        Me.txtFamilyID_FeeHeader.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left"
        Me.txtFamilyID_FeeHeader.Tag = ""
        Me.txtFamilyID_FeeHeader.Text = "FamilyID"
        Me.txtFamilyID_FeeHeader.Top = 0.0!
        Me.txtFamilyID_FeeHeader.Visible = False
        Me.txtFamilyID_FeeHeader.Width = 0.375!
        '
        'txtEffectiveDate_FeeHeader
        '
        Me.txtEffectiveDate_FeeHeader.DataField = "EffectiveDate"
        Me.txtEffectiveDate_FeeHeader.Height = 0.1666667!
        Me.txtEffectiveDate_FeeHeader.Left = 0.4583333!
        Me.txtEffectiveDate_FeeHeader.Name = "txtEffectiveDate_FeeHeader"
        Me.txtEffectiveDate_FeeHeader.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left"
        Me.txtEffectiveDate_FeeHeader.Tag = ""
        Me.txtEffectiveDate_FeeHeader.Text = "EffectiveDate"
        Me.txtEffectiveDate_FeeHeader.Top = 0.0!
        Me.txtEffectiveDate_FeeHeader.Visible = False
        Me.txtEffectiveDate_FeeHeader.Width = 0.375!
        '
        'Label376
        '
        Me.Label376.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label376.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label376.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label376.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label376.Height = 0.25!
        Me.Label376.HyperLink = Nothing
        Me.Label376.Left = 0.0!
        Me.Label376.Name = "Label376"
        Me.Label376.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label376.Tag = ""
        Me.Label376.Text = "  "
        Me.Label376.Top = 0.0!
        Me.Label376.Width = 8.0!
        '
        'txtPHour
        '
        Me.txtPHour.Height = 0.1666667!
        Me.txtPHour.Left = 1.375!
        Me.txtPHour.Name = "txtPHour"
        Me.txtPHour.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left"
        Me.txtPHour.Tag = ""
        Me.txtPHour.Text = Nothing
        Me.txtPHour.Top = 0.04166668!
        Me.txtPHour.Width = 0.4583333!
        '
        'txtPScDay
        '
        Me.txtPScDay.DataField = "PartTimeFee"
        Me.txtPScDay.Height = 0.1666667!
        Me.txtPScDay.Left = 2.875!
        Me.txtPScDay.Name = "txtPScDay"
        Me.txtPScDay.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtPScDay.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left"
        Me.txtPScDay.Tag = ""
        Me.txtPScDay.Text = "PartTimeFee"
        Me.txtPScDay.Top = 0.04166668!
        Me.txtPScDay.Width = 0.6666667!
        '
        'txtPVacDay
        '
        Me.txtPVacDay.DataField = "FullTimeFee"
        Me.txtPVacDay.Height = 0.1666667!
        Me.txtPVacDay.Left = 4.833!
        Me.txtPVacDay.Name = "txtPVacDay"
        Me.txtPVacDay.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtPVacDay.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left"
        Me.txtPVacDay.Tag = ""
        Me.txtPVacDay.Text = "FullTimeFee"
        Me.txtPVacDay.Top = 0.042!
        Me.txtPVacDay.Width = 0.5833333!
        '
        'lblFamilyFee
        '
        Me.lblFamilyFee.Height = 0.15625!
        Me.lblFamilyFee.HyperLink = Nothing
        Me.lblFamilyFee.Left = 0.264!
        Me.lblFamilyFee.Name = "lblFamilyFee"
        Me.lblFamilyFee.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblFamilyFee.Tag = ""
        Me.lblFamilyFee.Text = "Cargo familiar:"
        Me.lblFamilyFee.Top = 0.042!
        Me.lblFamilyFee.Width = 0.8125!
        '
        'lblHourly
        '
        Me.lblHourly.DataField = "FeeRateTypeSpanish"
        Me.lblHourly.Height = 0.15625!
        Me.lblHourly.HyperLink = Nothing
        Me.lblHourly.Left = 1.097333!
        Me.lblHourly.Name = "lblHourly"
        Me.lblHourly.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblHourly.Tag = ""
        Me.lblHourly.Text = "Por hora:"
        Me.lblHourly.Top = 0.042!
        Me.lblHourly.Width = 0.5104167!
        '
        'lblPTDaily
        '
        Me.lblPTDaily.Height = 0.1666667!
        Me.lblPTDaily.HyperLink = Nothing
        Me.lblPTDaily.Left = 1.698!
        Me.lblPTDaily.Name = "lblPTDaily"
        Me.lblPTDaily.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblPTDaily.Tag = ""
        Me.lblPTDaily.Text = "Cargo tiempo parcial:"
        Me.lblPTDaily.Top = 0.04166668!
        Me.lblPTDaily.Width = 1.177!
        '
        'lblFTDaily
        '
        Me.lblFTDaily.Height = 0.1666667!
        Me.lblFTDaily.HyperLink = Nothing
        Me.lblFTDaily.Left = 3.541667!
        Me.lblFTDaily.Name = "lblFTDaily"
        Me.lblFTDaily.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblFTDaily.Tag = ""
        Me.lblFTDaily.Text = "Cargo tiempo completo:"
        Me.lblFTDaily.Top = 0.04166668!
        Me.lblFTDaily.Width = 1.219333!
        '
        'Footer4_5
        '
        Me.Footer4_5.Height = 0.0!
        Me.Footer4_5.Name = "Footer4_5"
        Me.Footer4_5.Visible = False
        '
        'Header3
        '
        Me.Header3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label378, Me.Label377, Me.Label230, Me.Label243, Me.Label254, Me.Label339, Me.Label341, Me.Label343, Me.Label345, Me.Label347, Me.Label352, Me.Label356, Me.Label358, Me.Label360, Me.Label362, Me.Label364, Me.CheckBox9, Me.CheckBox10, Me.CheckBox11, Me.CheckBox12, Me.CheckBox13, Me.CheckBox14, Me.CheckBox15, Me.CheckBox16, Me.CheckBox17, Me.CheckBox18, Me.CheckBox19})
        Me.Header3.Height = 1.9167!
        Me.Header3.KeepTogether = True
        Me.Header3.Name = "Header3"
        '
        'Label378
        '
        Me.Label378.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label378.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label378.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label378.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label378.Height = 1.916667!
        Me.Label378.HyperLink = Nothing
        Me.Label378.Left = 3.916667!
        Me.Label378.Name = "Label378"
        Me.Label378.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label378.Tag = ""
        Me.Label378.Text = "  "
        Me.Label378.Top = 0.0!
        Me.Label378.Width = 4.083333!
        '
        'Label377
        '
        Me.Label377.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Height = 1.916667!
        Me.Label377.HyperLink = Nothing
        Me.Label377.Left = 0.0!
        Me.Label377.Name = "Label377"
        Me.Label377.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label377.Tag = ""
        Me.Label377.Text = "  "
        Me.Label377.Top = 0.0!
        Me.Label377.Width = 3.916667!
        '
        'Label230
        '
        Me.Label230.Height = 0.375!
        Me.Label230.HyperLink = Nothing
        Me.Label230.Left = 0.04166668!
        Me.Label230.Name = "Label230"
        Me.Label230.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label230.Tag = ""
        Me.Label230.Text = "5. Normas para la elegibilidad de la familia para recibir los servicios"
        Me.Label230.Top = 0.04166668!
        Me.Label230.Width = 3.802083!
        '
        'Label243
        '
        Me.Label243.Height = 0.1979167!
        Me.Label243.HyperLink = Nothing
        Me.Label243.Left = 4.041667!
        Me.Label243.Name = "Label243"
        Me.Label243.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label243.Tag = ""
        Me.Label243.Text = "6. Normas de necesidad familiar para recibir los servicios"
        Me.Label243.Top = 0.04166668!
        Me.Label243.Width = 3.833333!
        '
        'Label254
        '
        Me.Label254.Height = 0.2916667!
        Me.Label254.HyperLink = Nothing
        Me.Label254.Left = 4.166667!
        Me.Label254.Name = "Label254"
        Me.Label254.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-align:" & _
            " left"
        Me.Label254.Tag = ""
        Me.Label254.Text = "(Esta sección no se aplica a los programas de educación preescolar  estatales [GP" & _
            "RE])"
        Me.Label254.Top = 0.28125!
        Me.Label254.Width = 2.927083!
        '
        'Label339
        '
        Me.Label339.Height = 0.1666667!
        Me.Label339.HyperLink = Nothing
        Me.Label339.Left = 0.2916667!
        Me.Label339.Name = "Label339"
        Me.Label339.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label339.Tag = ""
        Me.Label339.Text = "Destinatario de los servicios de protección infantil"
        Me.Label339.Top = 0.4479167!
        Me.Label339.Width = 3.25!
        '
        'Label341
        '
        Me.Label341.Height = 0.1666667!
        Me.Label341.HyperLink = Nothing
        Me.Label341.Left = 0.2916667!
        Me.Label341.Name = "Label341"
        Me.Label341.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label341.Tag = ""
        Me.Label341.Text = "Destinatario actual de la ayuda"
        Me.Label341.Top = 0.6354167!
        Me.Label341.Width = 3.25!
        '
        'Label343
        '
        Me.Label343.Height = 0.3125!
        Me.Label343.HyperLink = Nothing
        Me.Label343.Left = 0.2916667!
        Me.Label343.Name = "Label343"
        Me.Label343.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label343.Tag = ""
        Me.Label343.Text = "Niños que han sido identificados en riesgo de maltrato, abandono o explotación"
        Me.Label343.Top = 0.84375!
        Me.Label343.Width = 3.25!
        '
        'Label345
        '
        Me.Label345.Height = 0.4166667!
        Me.Label345.HyperLink = Nothing
        Me.Label345.Left = 0.2916667!
        Me.Label345.Name = "Label345"
        Me.Label345.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label345.Tag = ""
        Me.Label345.Text = "Ingresos elegibles (programa de pagos de la familia o límite de ingresos de refere" & _
            "ncia para la  admisión en programas de educación preescolar estatal)."
        Me.Label345.Top = 1.15625!
        Me.Label345.Width = 3.21875!
        '
        'Label347
        '
        Me.Label347.Height = 0.1666667!
        Me.Label347.HyperLink = Nothing
        Me.Label347.Left = 0.2916667!
        Me.Label347.Name = "Label347"
        Me.Label347.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label347.Tag = ""
        Me.Label347.Text = "Sin hogar"
        Me.Label347.Top = 1.59375!
        Me.Label347.Width = 3.260417!
        '
        'Label352
        '
        Me.Label352.Height = 0.1666667!
        Me.Label352.HyperLink = Nothing
        Me.Label352.Left = 4.288889!
        Me.Label352.Name = "Label352"
        Me.Label352.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label352.Tag = ""
        Me.Label352.Text = "Destinatario de los servicios de protección infantil"
        Me.Label352.Top = 0.5729167!
        Me.Label352.Width = 2.916667!
        '
        'Label356
        '
        Me.Label356.Height = 0.3333333!
        Me.Label356.HyperLink = Nothing
        Me.Label356.Left = 4.291667!
        Me.Label356.Name = "Label356"
        Me.Label356.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label356.Tag = ""
        Me.Label356.Text = "Niños que han sido identificados en riesgo de maltrato, abandono o explotación"
        Me.Label356.Top = 0.7395833!
        Me.Label356.Width = 2.916667!
        '
        'Label358
        '
        Me.Label358.Height = 0.1666667!
        Me.Label358.HyperLink = Nothing
        Me.Label358.Left = 4.288889!
        Me.Label358.Name = "Label358"
        Me.Label358.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label358.Tag = ""
        Me.Label358.Text = "En busca vivienda permanente"
        Me.Label358.Top = 1.072917!
        Me.Label358.Width = 2.927083!
        '
        'Label360
        '
        Me.Label360.Height = 0.1666667!
        Me.Label360.HyperLink = Nothing
        Me.Label360.Left = 4.288889!
        Me.Label360.Name = "Label360"
        Me.Label360.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label360.Tag = ""
        Me.Label360.Text = "Participa en capacitación/educación vocacional"
        Me.Label360.Top = 1.260417!
        Me.Label360.Width = 2.927083!
        '
        'Label362
        '
        Me.Label362.Height = 0.1666667!
        Me.Label362.HyperLink = Nothing
        Me.Label362.Left = 4.288889!
        Me.Label362.Name = "Label362"
        Me.Label362.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label362.Tag = ""
        Me.Label362.Text = "Empleado o en busca de empleo"
        Me.Label362.Top = 1.447917!
        Me.Label362.Width = 2.927083!
        '
        'Label364
        '
        Me.Label364.Height = 0.1666667!
        Me.Label364.HyperLink = Nothing
        Me.Label364.Left = 4.288889!
        Me.Label364.Name = "Label364"
        Me.Label364.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label364.Tag = ""
        Me.Label364.Text = "Padre(s) discapacitado(s)"
        Me.Label364.Top = 1.635417!
        Me.Label364.Width = 2.927083!
        '
        'CheckBox9
        '
        Me.CheckBox9.DataField = "EligibleCPS"
        Me.CheckBox9.Height = 0.1667!
        Me.CheckBox9.Left = 0.1042!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = "CheckBox9"
        Me.CheckBox9.Top = 0.4583!
        Me.CheckBox9.Width = 0.1806!
        '
        'CheckBox10
        '
        Me.CheckBox10.DataField = "EligibleCurrentAid"
        Me.CheckBox10.Height = 0.1667!
        Me.CheckBox10.Left = 0.1042!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = "CheckBox10"
        Me.CheckBox10.Top = 0.6458!
        Me.CheckBox10.Width = 0.1806!
        '
        'CheckBox11
        '
        Me.CheckBox11.DataField = "EligibleRisk"
        Me.CheckBox11.Height = 0.1667!
        Me.CheckBox11.Left = 0.1042!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Text = "CheckBox11"
        Me.CheckBox11.Top = 0.8438!
        Me.CheckBox11.Width = 0.1806!
        '
        'CheckBox12
        '
        Me.CheckBox12.DataField = "EligibleIncome"
        Me.CheckBox12.Height = 0.1667!
        Me.CheckBox12.Left = 0.1042!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = "CheckBox12"
        Me.CheckBox12.Top = 1.1667!
        Me.CheckBox12.Width = 0.1806!
        '
        'CheckBox13
        '
        Me.CheckBox13.DataField = "EligibleHomeless"
        Me.CheckBox13.Height = 0.1667!
        Me.CheckBox13.Left = 0.1042!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = "CheckBox13"
        Me.CheckBox13.Top = 1.6042!
        Me.CheckBox13.Width = 0.1806!
        '
        'CheckBox14
        '
        Me.CheckBox14.DataField = "NeedCPS"
        Me.CheckBox14.Height = 0.1667!
        Me.CheckBox14.Left = 4.0833!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = "CheckBox14"
        Me.CheckBox14.Top = 0.5938!
        Me.CheckBox14.Width = 0.1806!
        '
        'CheckBox15
        '
        Me.CheckBox15.DataField = "NeedRisk"
        Me.CheckBox15.Height = 0.1667!
        Me.CheckBox15.Left = 4.0833!
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Style = ""
        Me.CheckBox15.Text = "CheckBox15"
        Me.CheckBox15.Top = 0.7604!
        Me.CheckBox15.Width = 0.1806!
        '
        'CheckBox16
        '
        Me.CheckBox16.DataField = "NeedHousing"
        Me.CheckBox16.Height = 0.1667!
        Me.CheckBox16.Left = 4.0833!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Style = ""
        Me.CheckBox16.Text = "CheckBox16"
        Me.CheckBox16.Top = 1.0833!
        Me.CheckBox16.Width = 0.1806!
        '
        'CheckBox17
        '
        Me.CheckBox17.DataField = "NeedTraining"
        Me.CheckBox17.Height = 0.1667!
        Me.CheckBox17.Left = 4.0833!
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Style = ""
        Me.CheckBox17.Text = "CheckBox1"
        Me.CheckBox17.Top = 1.2813!
        Me.CheckBox17.Width = 0.1806!
        '
        'CheckBox18
        '
        Me.CheckBox18.DataField = "NeedEmployment"
        Me.CheckBox18.Height = 0.1667!
        Me.CheckBox18.Left = 4.0833!
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Style = ""
        Me.CheckBox18.Text = "CheckBox18"
        Me.CheckBox18.Top = 1.4688!
        Me.CheckBox18.Width = 0.1806!
        '
        'CheckBox19
        '
        Me.CheckBox19.DataField = "NeedIncapacitated"
        Me.CheckBox19.Height = 0.1667!
        Me.CheckBox19.Left = 4.0833!
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Style = ""
        Me.CheckBox19.Text = "CheckBox19"
        Me.CheckBox19.Top = 1.6563!
        Me.CheckBox19.Width = 0.1806!
        '
        'Footer3
        '
        Me.Footer3.Height = 0.0!
        Me.Footer3.Name = "Footer3"
        Me.Footer3.Visible = False
        '
        'Header5
        '
        Me.Header5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtReason, Me.Label227, Me.Label228})
        Me.Header5.Height = 0.8333333!
        Me.Header5.KeepTogether = True
        Me.Header5.Name = "Header5"
        '
        'txtReason
        '
        Me.txtReason.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtReason.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReason.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtReason.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReason.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtReason.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReason.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtReason.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReason.DataField = "NOAText"
        Me.txtReason.Height = 0.8333333!
        Me.txtReason.Left = 0.0!
        Me.txtReason.Name = "txtReason"
        Me.txtReason.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left; vertical-align: top"
        Me.txtReason.Tag = "Source=NOAText"
        Me.txtReason.Text = "=""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """ & [NO" & _
            "ATe" & _
            "xt]"
        Me.txtReason.Top = 0.0!
        Me.txtReason.Width = 8.0!
        '
        'Label227
        '
        Me.Label227.Height = 0.1979167!
        Me.Label227.HyperLink = Nothing
        Me.Label227.Left = 0.042!
        Me.Label227.Name = "Label227"
        Me.Label227.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label227.Tag = ""
        Me.Label227.Text = "7. Motivo de la resolución:"
        Me.Label227.Top = 0.011!
        Me.Label227.Width = 1.802083!
        '
        'Label228
        '
        Me.Label228.Height = 0.15625!
        Me.Label228.HyperLink = Nothing
        Me.Label228.Left = 1.844333!
        Me.Label228.Name = "Label228"
        Me.Label228.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " & _
            "left"
        Me.Label228.Tag = ""
        Me.Label228.Text = "Describa los motivos específicos por los cuales se negaron, modificaron o finaliza" & _
            "ron los servicios."
        Me.Label228.Top = 0.01133332!
        Me.Label228.Width = 6.114583!
        '
        'Footer5
        '
        Me.Footer5.Height = 0.0!
        Me.Footer5.Name = "Footer5"
        Me.Footer5.Visible = False
        '
        'Header5_5
        '
        Me.Header5_5.CanGrow = False
        Me.Header5_5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text270, Me.Label264, Me.Label265, Me.Label266, Me.Line267, Me.Line268, Me.Line269, Me.Text272, Me.Label274})
        Me.Header5_5.Height = 0.90625!
        Me.Header5_5.KeepTogether = True
        Me.Header5_5.Name = "Header5_5"
        Me.Header5_5.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Text270
        '
        Me.Text270.DataField = "AgencyName"
        Me.Text270.Height = 0.1666667!
        Me.Text270.Left = 3.458333!
        Me.Text270.Name = "Text270"
        Me.Text270.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text270.Tag = ""
        Me.Text270.Text = "AgencyName"
        Me.Text270.Top = 0.02083333!
        Me.Text270.Width = 4.5!
        '
        'Label264
        '
        Me.Label264.Height = 0.2083333!
        Me.Label264.HyperLink = Nothing
        Me.Label264.Left = 0.04166668!
        Me.Label264.Name = "Label264"
        Me.Label264.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label264.Tag = ""
        Me.Label264.Text = "8. Nombre de la agencia"
        Me.Label264.Top = 0.0!
        Me.Label264.Width = 3.375!
        '
        'Label265
        '
        Me.Label265.Height = 0.1979167!
        Me.Label265.HyperLink = Nothing
        Me.Label265.Left = 0.04166668!
        Me.Label265.Name = "Label265"
        Me.Label265.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label265.Tag = ""
        Me.Label265.Text = "9. Nombre/Cargo del representante de la agencia"
        Me.Label265.Top = 0.25!
        Me.Label265.Width = 3.375!
        '
        'Label266
        '
        Me.Label266.Height = 0.1979167!
        Me.Label266.HyperLink = Nothing
        Me.Label266.Left = 0.04166668!
        Me.Label266.Name = "Label266"
        Me.Label266.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label266.Tag = ""
        Me.Label266.Text = "10. Firma del representante de la agencia"
        Me.Label266.Top = 0.5!
        Me.Label266.Width = 3.375!
        '
        'Line267
        '
        Me.Line267.Height = 0.0!
        Me.Line267.Left = 3.458333!
        Me.Line267.LineWeight = 0.0!
        Me.Line267.Name = "Line267"
        Me.Line267.Tag = ""
        Me.Line267.Top = 0.1979167!
        Me.Line267.Width = 4.541667!
        Me.Line267.X1 = 3.458333!
        Me.Line267.X2 = 8.0!
        Me.Line267.Y1 = 0.1979167!
        Me.Line267.Y2 = 0.1979167!
        '
        'Line268
        '
        Me.Line268.Height = 0.0!
        Me.Line268.Left = 3.458333!
        Me.Line268.LineWeight = 0.0!
        Me.Line268.Name = "Line268"
        Me.Line268.Tag = ""
        Me.Line268.Top = 0.4166667!
        Me.Line268.Width = 4.541667!
        Me.Line268.X1 = 3.458333!
        Me.Line268.X2 = 8.0!
        Me.Line268.Y1 = 0.4166667!
        Me.Line268.Y2 = 0.4166667!
        '
        'Line269
        '
        Me.Line269.Height = 0.0!
        Me.Line269.Left = 3.458333!
        Me.Line269.LineWeight = 0.0!
        Me.Line269.Name = "Line269"
        Me.Line269.Tag = ""
        Me.Line269.Top = 0.6666667!
        Me.Line269.Width = 4.541667!
        Me.Line269.X1 = 3.458333!
        Me.Line269.X2 = 8.0!
        Me.Line269.Y1 = 0.6666667!
        Me.Line269.Y2 = 0.6666667!
        '
        'Text272
        '
        Me.Text272.DataField = "Specialist"
        Me.Text272.Height = 0.1666667!
        Me.Text272.Left = 3.458333!
        Me.Text272.Name = "Text272"
        Me.Text272.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text272.Tag = ""
        Me.Text272.Text = "Specialist"
        Me.Text272.Top = 0.2395833!
        Me.Text272.Width = 4.5!
        '
        'Label274
        '
        Me.Label274.Height = 0.15625!
        Me.Label274.HyperLink = Nothing
        Me.Label274.Left = 1.536111!
        Me.Label274.Name = "Label274"
        Me.Label274.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-align" & _
            ": center"
        Me.Label274.Tag = ""
        Me.Label274.Text = "La agencia debe completar la información al reverso antes de que se emita el Avis" & _
            "o de Resolución."
        Me.Label274.Top = 0.75!
        Me.Label274.Width = 5.302083!
        '
        'Footer5_5
        '
        Me.Footer5_5.Height = 0.0!
        Me.Footer5_5.Name = "Footer5_5"
        Me.Footer5_5.Visible = False
        '
        'Header6
        '
        Me.Header6.CanGrow = False
        Me.Header6.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label277, Me.Label278, Me.Label279})
        Me.Header6.Height = 1.125!
        Me.Header6.KeepTogether = True
        Me.Header6.Name = "Header6"
        '
        'Label277
        '
        Me.Label277.Height = 0.2916667!
        Me.Label277.HyperLink = Nothing
        Me.Label277.Left = 0.0!
        Me.Label277.Name = "Label277"
        Me.Label277.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: left"
        Me.Label277.Tag = ""
        Me.Label277.Text = "NOTICE OF ACTION"
        Me.Label277.Top = 0.0!
        Me.Label277.Width = 3.083333!
        '
        'Label278
        '
        Me.Label278.Height = 0.15625!
        Me.Label278.HyperLink = Nothing
        Me.Label278.Left = 0.0!
        Me.Label278.Name = "Label278"
        Me.Label278.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label278.Tag = ""
        Me.Label278.Text = "CD-7617 (Rev. 06/14) (REVERSE)"
        Me.Label278.Top = 0.25!
        Me.Label278.Width = 1.697917!
        '
        'Label279
        '
        Me.Label279.Height = 0.5625!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 0.0!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label279.Tag = ""
        Me.Label279.Text = resources.GetString("Label279.Text")
        Me.Label279.Top = 0.5416667!
        Me.Label279.Width = 7.895833!
        '
        'Footer6
        '
        Me.Footer6.Height = 0.0!
        Me.Footer6.Name = "Footer6"
        Me.Footer6.Visible = False
        '
        'Header6_5
        '
        Me.Header6_5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label388, Me.Label383, Me.Label390, Me.Label385, Me.Label381, Me.Label384, Me.Label391, Me.Label280, Me.Label281, Me.Label283, Me.Line284, Me.Label285, Me.Label287, Me.Label288, Me.Label289, Me.Line293, Me.Label294, Me.Label295, Me.Label297, Me.Box298, Me.Label300, Me.Label301, Me.Label303, Me.Label305, Me.Label306, Me.Label307, Me.Label308, Me.Label309, Me.txtAgency, Me.txtAgencyStreetAddress, Me.Text403, Me.txtAgencyContact, Me.Text320, Me.Label321, Me.Label322, Me.Label323, Me.Label324, Me.Label325, Me.Label326, Me.Label63, Me.Label327, Me.Label328, Me.Text332, Me.Label334, Me.Label365, Me.Line310, Me.Line311, Me.Line312, Me.Line313, Me.Line314, Me.Label380, Me.Label382, Me.Label386, Me.Label387})
        Me.Header6_5.Height = 9.25!
        Me.Header6_5.Name = "Header6_5"
        '
        'Label388
        '
        Me.Label388.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Height = 0.5!
        Me.Label388.HyperLink = Nothing
        Me.Label388.Left = 6.416667!
        Me.Label388.Name = "Label388"
        Me.Label388.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label388.Tag = ""
        Me.Label388.Text = "  "
        Me.Label388.Top = 3.958333!
        Me.Label388.Width = 1.5625!
        '
        'Label383
        '
        Me.Label383.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Height = 0.3333333!
        Me.Label383.HyperLink = Nothing
        Me.Label383.Left = 6.375!
        Me.Label383.Name = "Label383"
        Me.Label383.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label383.Tag = ""
        Me.Label383.Text = "  "
        Me.Label383.Top = 0.5416667!
        Me.Label383.Width = 1.604167!
        '
        'Label390
        '
        Me.Label390.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Height = 0.1666667!
        Me.Label390.HyperLink = Nothing
        Me.Label390.Left = 0.5416667!
        Me.Label390.Name = "Label390"
        Me.Label390.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label390.Tag = ""
        Me.Label390.Text = "  "
        Me.Label390.Top = 4.75!
        Me.Label390.Width = 7.4375!
        '
        'Label385
        '
        Me.Label385.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Height = 3.083333!
        Me.Label385.HyperLink = Nothing
        Me.Label385.Left = 0.0!
        Me.Label385.Name = "Label385"
        Me.Label385.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label385.Tag = ""
        Me.Label385.Text = "  "
        Me.Label385.Top = 0.875!
        Me.Label385.Width = 7.979167!
        '
        'Label381
        '
        Me.Label381.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label381.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label381.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label381.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label381.Height = 0.3333333!
        Me.Label381.HyperLink = Nothing
        Me.Label381.Left = 0.0!
        Me.Label381.Name = "Label381"
        Me.Label381.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label381.Tag = ""
        Me.Label381.Text = "  "
        Me.Label381.Top = 0.5416667!
        Me.Label381.Width = 4.208333!
        '
        'Label384
        '
        Me.Label384.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Height = 0.3333333!
        Me.Label384.HyperLink = Nothing
        Me.Label384.Left = 4.958333!
        Me.Label384.Name = "Label384"
        Me.Label384.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label384.Tag = ""
        Me.Label384.Text = "  "
        Me.Label384.Top = 0.2083333!
        Me.Label384.Width = 3.020833!
        '
        'Label391
        '
        Me.Label391.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label391.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label391.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label391.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label391.Height = 1.291667!
        Me.Label391.HyperLink = Nothing
        Me.Label391.Left = 0.5416667!
        Me.Label391.Name = "Label391"
        Me.Label391.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label391.Tag = ""
        Me.Label391.Text = "  "
        Me.Label391.Top = 4.916667!
        Me.Label391.Width = 7.4375!
        '
        'Label280
        '
        Me.Label280.Height = 0.1979167!
        Me.Label280.HyperLink = Nothing
        Me.Label280.Left = 0.0!
        Me.Label280.Name = "Label280"
        Me.Label280.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label280.Tag = ""
        Me.Label280.Text = "Paso 1:"
        Me.Label280.Top = 0.0!
        Me.Label280.Width = 0.5520833!
        '
        'Label281
        '
        Me.Label281.Height = 0.1666667!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 0.5416667!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label281.Tag = ""
        Me.Label281.Text = "Complete la siguiente información de apelación para solicitar una audiencia local:"
        Me.Label281.Top = 0.02083333!
        Me.Label281.Width = 4.333333!
        '
        'Label283
        '
        Me.Label283.Height = 0.15625!
        Me.Label283.HyperLink = Nothing
        Me.Label283.Left = 0.04166668!
        Me.Label283.Name = "Label283"
        Me.Label283.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label283.Tag = ""
        Me.Label283.Text = "Nombre del padre/madre/cuidador(a)"
        Me.Label283.Top = 0.2083333!
        Me.Label283.Width = 2.104167!
        '
        'Line284
        '
        Me.Line284.Height = 0.0!
        Me.Line284.Left = 0.0!
        Me.Line284.LineWeight = 0.0!
        Me.Line284.Name = "Line284"
        Me.Line284.Tag = ""
        Me.Line284.Top = 0.5416667!
        Me.Line284.Width = 7.989583!
        Me.Line284.X1 = 0.0!
        Me.Line284.X2 = 7.989583!
        Me.Line284.Y1 = 0.5416667!
        Me.Line284.Y2 = 0.5416667!
        '
        'Label285
        '
        Me.Label285.Height = 0.1666667!
        Me.Label285.HyperLink = Nothing
        Me.Label285.Left = 0.04166668!
        Me.Label285.Name = "Label285"
        Me.Label285.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label285.Tag = ""
        Me.Label285.Text = "Domicilio"
        Me.Label285.Top = 0.5416667!
        Me.Label285.Width = 0.5416667!
        '
        'Label287
        '
        Me.Label287.Height = 0.1666667!
        Me.Label287.HyperLink = Nothing
        Me.Label287.Left = 5.0!
        Me.Label287.Name = "Label287"
        Me.Label287.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label287.Tag = ""
        Me.Label287.Text = "No. de teléfono"
        Me.Label287.Top = 0.2083333!
        Me.Label287.Width = 1.333333!
        '
        'Label288
        '
        Me.Label288.Height = 0.1666667!
        Me.Label288.HyperLink = Nothing
        Me.Label288.Left = 4.25!
        Me.Label288.Name = "Label288"
        Me.Label288.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label288.Tag = ""
        Me.Label288.Text = "Ciudad"
        Me.Label288.Top = 0.5416667!
        Me.Label288.Width = 0.5833333!
        '
        'Label289
        '
        Me.Label289.Height = 0.15625!
        Me.Label289.HyperLink = Nothing
        Me.Label289.Left = 6.416667!
        Me.Label289.Name = "Label289"
        Me.Label289.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label289.Tag = ""
        Me.Label289.Text = "Código postal"
        Me.Label289.Top = 0.5416667!
        Me.Label289.Width = 0.7395833!
        '
        'Line293
        '
        Me.Line293.Height = 0.0!
        Me.Line293.Left = 0.0!
        Me.Line293.LineWeight = 0.0!
        Me.Line293.Name = "Line293"
        Me.Line293.Tag = ""
        Me.Line293.Top = 3.958333!
        Me.Line293.Width = 7.989583!
        Me.Line293.X1 = 0.0!
        Me.Line293.X2 = 7.989583!
        Me.Line293.Y1 = 3.958333!
        Me.Line293.Y2 = 3.958333!
        '
        'Label294
        '
        Me.Label294.Height = 0.1666667!
        Me.Label294.HyperLink = Nothing
        Me.Label294.Left = 2.375!
        Me.Label294.Name = "Label294"
        Me.Label294.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label294.Tag = ""
        Me.Label294.Text = "Firma de la persona que solicita una audiencia local"
        Me.Label294.Top = 3.958333!
        Me.Label294.Width = 3.458333!
        '
        'Label295
        '
        Me.Label295.Height = 0.1666667!
        Me.Label295.HyperLink = Nothing
        Me.Label295.Left = 6.416667!
        Me.Label295.Name = "Label295"
        Me.Label295.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label295.Tag = ""
        Me.Label295.Text = "Fecha"
        Me.Label295.Top = 3.958333!
        Me.Label295.Width = 0.5833333!
        '
        'Label297
        '
        Me.Label297.Height = 0.3333333!
        Me.Label297.HyperLink = Nothing
        Me.Label297.Left = 0.04166668!
        Me.Label297.Name = "Label297"
        Me.Label297.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label297.Tag = ""
        Me.Label297.Text = "Marque la casilla si necesita un intérprete en la audiencia local:"
        Me.Label297.Top = 3.958333!
        Me.Label297.Width = 2.291667!
        '
        'Box298
        '
        Me.Box298.BackColor = System.Drawing.Color.White
        Me.Box298.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Height = 0.1666667!
        Me.Box298.Left = 1.458333!
        Me.Box298.LineWeight = 0.0!
        Me.Box298.Name = "Box298"
        Me.Box298.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box298.Tag = ""
        Me.Box298.Top = 4.208333!
        Me.Box298.Width = 0.1666667!
        '
        'Label300
        '
        Me.Label300.Height = 0.1979167!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 0.0!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label300.Tag = ""
        Me.Label300.Text = "Paso 2:"
        Me.Label300.Top = 4.583333!
        Me.Label300.Width = 0.5520833!
        '
        'Label301
        '
        Me.Label301.Height = 0.15625!
        Me.Label301.HyperLink = Nothing
        Me.Label301.Left = 0.5833333!
        Me.Label301.Name = "Label301"
        Me.Label301.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label301.Tag = ""
        Me.Label301.Text = "Envíe por correo o entregue la solicitud de audiencia local dentro de los 14 días " & _
            "posteriores a la recepción de este aviso a:"
        Me.Label301.Top = 4.583333!
        Me.Label301.Width = 6.145833!
        '
        'Label303
        '
        Me.Label303.Height = 0.1666667!
        Me.Label303.HyperLink = Nothing
        Me.Label303.Left = 0.582639!
        Me.Label303.Name = "Label303"
        Me.Label303.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; text-decoration" & _
            ": underline"
        Me.Label303.Tag = ""
        Me.Label303.Text = "La agencia debe completar esta sección antes de entregar este aviso"
        Me.Label303.Top = 4.75!
        Me.Label303.Width = 4.229167!
        '
        'Label305
        '
        Me.Label305.Height = 0.2083333!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 0.5833333!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left"
        Me.Label305.Tag = ""
        Me.Label305.Text = "A. Nombre de la agencia"
        Me.Label305.Top = 4.958333!
        Me.Label305.Width = 1.958333!
        '
        'Label306
        '
        Me.Label306.Height = 0.1875!
        Me.Label306.HyperLink = Nothing
        Me.Label306.Left = 0.5833333!
        Me.Label306.Name = "Label306"
        Me.Label306.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left"
        Me.Label306.Tag = ""
        Me.Label306.Text = "B. Dirección de la agencia"
        Me.Label306.Top = 5.208333!
        Me.Label306.Width = 1.957639!
        '
        'Label307
        '
        Me.Label307.Height = 0.1979167!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 0.5833333!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left"
        Me.Label307.Tag = ""
        Me.Label307.Text = "C. Ciudad/estado/código postal"
        Me.Label307.Top = 5.458333!
        Me.Label307.Width = 2.125!
        '
        'Label308
        '
        Me.Label308.Height = 0.1979167!
        Me.Label308.HyperLink = Nothing
        Me.Label308.Left = 0.5833333!
        Me.Label308.Name = "Label308"
        Me.Label308.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left"
        Me.Label308.Tag = ""
        Me.Label308.Text = "D. Nombre del contacto de la agencia "
        Me.Label308.Top = 5.708333!
        Me.Label308.Width = 2.552083!
        '
        'Label309
        '
        Me.Label309.Height = 0.1979167!
        Me.Label309.HyperLink = Nothing
        Me.Label309.Left = 0.5833333!
        Me.Label309.Name = "Label309"
        Me.Label309.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left"
        Me.Label309.Tag = ""
        Me.Label309.Text = "E. Número de teléfono de la agencia"
        Me.Label309.Top = 5.958333!
        Me.Label309.Width = 2.427083!
        '
        'txtAgency
        '
        Me.txtAgency.DataField = "AgencyName"
        Me.txtAgency.Height = 0.1666667!
        Me.txtAgency.Left = 3.104167!
        Me.txtAgency.Name = "txtAgency"
        Me.txtAgency.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgency.Tag = ""
        Me.txtAgency.Text = "AgencyName"
        Me.txtAgency.Top = 4.958333!
        Me.txtAgency.Width = 4.854167!
        '
        'txtAgencyStreetAddress
        '
        Me.txtAgencyStreetAddress.DataField = "AgencyStreetAddress"
        Me.txtAgencyStreetAddress.Height = 0.1666667!
        Me.txtAgencyStreetAddress.Left = 3.104167!
        Me.txtAgencyStreetAddress.Name = "txtAgencyStreetAddress"
        Me.txtAgencyStreetAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyStreetAddress.Tag = ""
        Me.txtAgencyStreetAddress.Text = "AgencyStreetAddress"
        Me.txtAgencyStreetAddress.Top = 5.208333!
        Me.txtAgencyStreetAddress.Width = 4.854167!
        '
        'Text403
        '
        Me.Text403.DataField = "AgencyCityState"
        Me.Text403.Height = 0.1666667!
        Me.Text403.Left = 3.104167!
        Me.Text403.Name = "Text403"
        Me.Text403.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text403.Tag = ""
        Me.Text403.Text = "=[AgencyCityState] & "" "" & FormatField([AgencyZip],""ZipCode"")"
        Me.Text403.Top = 5.458333!
        Me.Text403.Width = 4.854167!
        '
        'txtAgencyContact
        '
        Me.txtAgencyContact.DataField = "Specialist"
        Me.txtAgencyContact.Height = 0.1666667!
        Me.txtAgencyContact.Left = 3.104167!
        Me.txtAgencyContact.Name = "txtAgencyContact"
        Me.txtAgencyContact.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyContact.Tag = ""
        Me.txtAgencyContact.Text = "Specialist"
        Me.txtAgencyContact.Top = 5.708333!
        Me.txtAgencyContact.Width = 4.854167!
        '
        'Text320
        '
        Me.Text320.DataField = "SpecialistPhone"
        Me.Text320.Height = 0.1666667!
        Me.Text320.Left = 3.104167!
        Me.Text320.Name = "Text320"
        Me.Text320.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text320.Tag = ""
        Me.Text320.Text = "=FormatField([SpecialistPhone],""PhoneNumber"")"
        Me.Text320.Top = 5.958333!
        Me.Text320.Width = 1.541667!
        '
        'Label321
        '
        Me.Label321.Height = 0.1979167!
        Me.Label321.HyperLink = Nothing
        Me.Label321.Left = 0.0!
        Me.Label321.Name = "Label321"
        Me.Label321.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label321.Tag = ""
        Me.Label321.Text = "Paso 3:"
        Me.Label321.Top = 6.333333!
        Me.Label321.Width = 0.5520833!
        '
        'Label322
        '
        Me.Label322.Height = 0.4791667!
        Me.Label322.HyperLink = Nothing
        Me.Label322.Left = 0.5833333!
        Me.Label322.Name = "Label322"
        Me.Label322.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label322.Tag = ""
        Me.Label322.Text = resources.GetString("Label322.Text")
        Me.Label322.Top = 6.333333!
        Me.Label322.Width = 7.395833!
        '
        'Label323
        '
        Me.Label323.Height = 0.1979167!
        Me.Label323.HyperLink = Nothing
        Me.Label323.Left = 0.0!
        Me.Label323.Name = "Label323"
        Me.Label323.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label323.Tag = ""
        Me.Label323.Text = "Paso 4:"
        Me.Label323.Top = 6.916667!
        Me.Label323.Width = 0.5520833!
        '
        'Label324
        '
        Me.Label324.Height = 0.25!
        Me.Label324.HyperLink = Nothing
        Me.Label324.Left = 0.5833333!
        Me.Label324.Name = "Label324"
        Me.Label324.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label324.Tag = ""
        Me.Label324.Text = "La agencia le enviará por correo o le entregará una decisión por escrito, dentro d" & _
            "el plazo de diez (10) días calendario posteriores a la audiencia"
        Me.Label324.Top = 6.927083!
        Me.Label324.Width = 7.395833!
        '
        'Label325
        '
        Me.Label325.Height = 0.1979167!
        Me.Label325.HyperLink = Nothing
        Me.Label325.Left = 0.0!
        Me.Label325.Name = "Label325"
        Me.Label325.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label325.Tag = ""
        Me.Label325.Text = "Paso 5:"
        Me.Label325.Top = 7.208333!
        Me.Label325.Width = 0.5520833!
        '
        'Label326
        '
        Me.Label326.Height = 0.6979167!
        Me.Label326.HyperLink = Nothing
        Me.Label326.Left = 0.5833333!
        Me.Label326.Name = "Label326"
        Me.Label326.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label326.Tag = ""
        Me.Label326.Text = resources.GetString("Label326.Text")
        Me.Label326.Top = 7.208333!
        Me.Label326.Width = 7.291667!
        '
        'Label63
        '
        Me.Label63.Height = 0.9270833!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 0.583!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label63.Tag = ""
        Me.Label63.Text = "California Department of Education" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Early Education and Support Division" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1430 N Street, Suite 3410" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Norrodex, CA 95814" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Attn:" & _
            " Appeals Coordinator" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Teléfono: 916-322-6233"
        Me.Label63.Top = 7.947917!
        Me.Label63.Width = 7.385!
        '
        'Label327
        '
        Me.Label327.Height = 0.1979167!
        Me.Label327.HyperLink = Nothing
        Me.Label327.Left = 0.0!
        Me.Label327.Name = "Label327"
        Me.Label327.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label327.Tag = ""
        Me.Label327.Text = "Paso 6:"
        Me.Label327.Top = 8.833333!
        Me.Label327.Width = 0.5520833!
        '
        'Label328
        '
        Me.Label328.Height = 0.4166667!
        Me.Label328.HyperLink = Nothing
        Me.Label328.Left = 0.5833333!
        Me.Label328.Name = "Label328"
        Me.Label328.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label328.Tag = ""
        Me.Label328.Text = resources.GetString("Label328.Text")
        Me.Label328.Top = 8.833333!
        Me.Label328.Width = 7.020833!
        '
        'Text332
        '
        Me.Text332.DataField = "SpecialistExtension"
        Me.Text332.Height = 0.1666667!
        Me.Text332.Left = 4.854167!
        Me.Text332.Name = "Text332"
        Me.Text332.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text332.Tag = ""
        Me.Text332.Text = "SpecialistExtension"
        Me.Text332.Top = 5.958333!
        Me.Text332.Width = 0.8333333!
        '
        'Label334
        '
        Me.Label334.Height = 0.1666667!
        Me.Label334.HyperLink = Nothing
        Me.Label334.Left = 4.645833!
        Me.Label334.Name = "Label334"
        Me.Label334.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label334.Tag = ""
        Me.Label334.Text = "ex."
        Me.Label334.Top = 5.958333!
        Me.Label334.Width = 0.2083333!
        '
        'Label365
        '
        Me.Label365.Height = 0.15625!
        Me.Label365.HyperLink = Nothing
        Me.Label365.Left = 0.04166668!
        Me.Label365.Name = "Label365"
        Me.Label365.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label365.Tag = ""
        Me.Label365.Text = "En esta sección, explique el motivo de desacuerdo con la resolución de la agencia." & _
            ""
        Me.Label365.Top = 0.875!
        Me.Label365.Width = 4.541667!
        '
        'Line310
        '
        Me.Line310.Height = 0.0!
        Me.Line310.Left = 3.09375!
        Me.Line310.LineWeight = 0.0!
        Me.Line310.Name = "Line310"
        Me.Line310.Tag = ""
        Me.Line310.Top = 5.125!
        Me.Line310.Width = 4.884722!
        Me.Line310.X1 = 3.09375!
        Me.Line310.X2 = 7.978472!
        Me.Line310.Y1 = 5.125!
        Me.Line310.Y2 = 5.125!
        '
        'Line311
        '
        Me.Line311.Height = 0.0!
        Me.Line311.Left = 3.083333!
        Me.Line311.LineWeight = 0.0!
        Me.Line311.Name = "Line311"
        Me.Line311.Tag = ""
        Me.Line311.Top = 5.375!
        Me.Line311.Width = 4.884723!
        Me.Line311.X1 = 3.083333!
        Me.Line311.X2 = 7.968056!
        Me.Line311.Y1 = 5.375!
        Me.Line311.Y2 = 5.375!
        '
        'Line312
        '
        Me.Line312.Height = 0.0!
        Me.Line312.Left = 3.083333!
        Me.Line312.LineWeight = 0.0!
        Me.Line312.Name = "Line312"
        Me.Line312.Tag = ""
        Me.Line312.Top = 5.625!
        Me.Line312.Width = 4.884723!
        Me.Line312.X1 = 3.083333!
        Me.Line312.X2 = 7.968056!
        Me.Line312.Y1 = 5.625!
        Me.Line312.Y2 = 5.625!
        '
        'Line313
        '
        Me.Line313.Height = 0.0!
        Me.Line313.Left = 3.09375!
        Me.Line313.LineWeight = 0.0!
        Me.Line313.Name = "Line313"
        Me.Line313.Tag = ""
        Me.Line313.Top = 5.875!
        Me.Line313.Width = 4.885417!
        Me.Line313.X1 = 3.09375!
        Me.Line313.X2 = 7.979167!
        Me.Line313.Y1 = 5.875!
        Me.Line313.Y2 = 5.875!
        '
        'Line314
        '
        Me.Line314.Height = 0.0!
        Me.Line314.Left = 3.09375!
        Me.Line314.LineWeight = 0.0!
        Me.Line314.Name = "Line314"
        Me.Line314.Tag = ""
        Me.Line314.Top = 6.125!
        Me.Line314.Width = 4.884722!
        Me.Line314.X1 = 3.09375!
        Me.Line314.X2 = 7.978472!
        Me.Line314.Y1 = 6.125!
        Me.Line314.Y2 = 6.125!
        '
        'Label380
        '
        Me.Label380.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label380.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label380.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label380.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label380.Height = 0.3333333!
        Me.Label380.HyperLink = Nothing
        Me.Label380.Left = 0.0!
        Me.Label380.Name = "Label380"
        Me.Label380.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label380.Tag = ""
        Me.Label380.Text = "  "
        Me.Label380.Top = 0.2083333!
        Me.Label380.Width = 4.958333!
        '
        'Label382
        '
        Me.Label382.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label382.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label382.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label382.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label382.Height = 0.3333333!
        Me.Label382.HyperLink = Nothing
        Me.Label382.Left = 4.208333!
        Me.Label382.Name = "Label382"
        Me.Label382.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label382.Tag = ""
        Me.Label382.Text = "  "
        Me.Label382.Top = 0.5416667!
        Me.Label382.Width = 2.166667!
        '
        'Label386
        '
        Me.Label386.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Height = 0.5!
        Me.Label386.HyperLink = Nothing
        Me.Label386.Left = 0.0!
        Me.Label386.Name = "Label386"
        Me.Label386.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label386.Tag = ""
        Me.Label386.Text = "  "
        Me.Label386.Top = 3.958333!
        Me.Label386.Width = 2.333333!
        '
        'Label387
        '
        Me.Label387.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Height = 0.5!
        Me.Label387.HyperLink = Nothing
        Me.Label387.Left = 2.333333!
        Me.Label387.Name = "Label387"
        Me.Label387.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label387.Tag = ""
        Me.Label387.Text = "  "
        Me.Label387.Top = 3.958333!
        Me.Label387.Width = 4.083333!
        '
        'Footer6_5
        '
        Me.Footer6_5.Height = 0.0!
        Me.Footer6_5.Name = "Footer6_5"
        Me.Footer6_5.Visible = False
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
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Top = 0.308!
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Width = 8.0!
        '
        'FamilyNOAReport_ZENROVEX_TALREVANSpanish
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jsample\Documents\CAREReport" & _
            "2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_TALREVAN]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.025!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.Header2)
        Me.Sections.Add(Me.Header4)
        Me.Sections.Add(Me.Header4_25)
        Me.Sections.Add(Me.Header4_5)
        Me.Sections.Add(Me.Header3)
        Me.Sections.Add(Me.Header5)
        Me.Sections.Add(Me.Header5_5)
        Me.Sections.Add(Me.Header6)
        Me.Sections.Add(Me.Header6_5)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.Footer6_5)
        Me.Sections.Add(Me.Footer6)
        Me.Sections.Add(Me.Footer5_5)
        Me.Sections.Add(Me.Footer5)
        Me.Sections.Add(Me.Footer3)
        Me.Sections.Add(Me.Footer4_5)
        Me.Sections.Add(Me.Footer4_25)
        Me.Sections.Add(Me.Footer4)
        Me.Sections.Add(Me.Footer2)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" & _
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label374, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label369, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label367, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text161, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text177, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherDistributionDesc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text199, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOADate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCityState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text217, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAppealDate1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label396, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label397, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label398, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label399, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label400, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAppealDate2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label405, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label406, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label407, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label408, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label416, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID_FeeHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDate_FeeHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label376, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPHour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPScDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPVacDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamilyFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHourly, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPTDaily, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFTDaily, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label378, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label377, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label230, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label254, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label339, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label341, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label343, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label347, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label352, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label356, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label358, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label360, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label362, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label364, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReason, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label228, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text270, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label265, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label266, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text272, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label274, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label277, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label278, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label388, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label390, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label385, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label381, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label384, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label391, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label280, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label281, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label283, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label285, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label287, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label289, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label294, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label295, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label297, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label306, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label307, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label308, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label309, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyStreetAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text403, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text320, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label321, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label322, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label323, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label324, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label325, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label328, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text332, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label334, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label380, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label382, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label386, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label387, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class

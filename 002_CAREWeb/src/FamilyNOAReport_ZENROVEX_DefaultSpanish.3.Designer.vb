Partial Class FamilyNOAReport_ZENROVEX_DefaultSpanish
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_DefaultSpanish))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label371 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label374 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label373 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label372 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label370 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label369 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label367 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text200 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTrackingNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label157 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label158 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label159 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label169 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label176 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label180 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label183 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label189 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label190 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNOADate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line195 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line196 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line197 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label198 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label202 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label205 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label206 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label207 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label208 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label209 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label210 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSecondaryName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCityState = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTelephone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label219 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label220 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label165 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label167 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label171 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label173 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label175 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label182 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label186 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label194 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAppealDate1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label397 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label398 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label399 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAppealDate2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line401 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label402 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line403 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line404 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box407 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line408 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line409 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtEffectiveDateServiceAgreement = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line163 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label431 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.subChildrenScheduleSpanish = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label150 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtHoursText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label415 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyID_FeeHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEffectiveDate_FeeHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPScDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPVacDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFamilyFee = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHourly = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPTDaily = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFTDaily = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.GroupFooter4 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader6 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtReason = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label227 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter6 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader7 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Text367 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label368 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtActionJustification = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter7 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader8 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label264 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label265 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label266 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line267 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line268 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line269 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtSpecialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label274 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line410 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label411 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SignImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.GroupFooter8 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader9 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label277 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label278 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label279 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter9 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader10 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label383 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label385 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label381 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.txtCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Label388 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label413 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text414 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhoneExt = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label387 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label384 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label390 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.HearingAgencyStreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHearingCityStateZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAppealsContact = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHearingPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter10 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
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
        Me.GroupFooter5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label371, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label374, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label373, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label372, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label370, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label369, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label367, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrackingNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOADate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSecondaryName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStreetAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCityState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAppealDate1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label397, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label398, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label399, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAppealDate2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label402, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHoursText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label415, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID_FeeHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEffectiveDate_FeeHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPScDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPVacDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamilyFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHourly, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPTDaily, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFTDaily, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReason, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text367, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtActionJustification, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label265, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label266, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label274, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label411, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SignImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label277, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label278, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label385, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label381, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label388, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label413, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text414, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhoneExt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label387, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label384, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label390, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HearingAgencyStreetAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHearingCityStateZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAppealsContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHearingPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        'Detail1
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Height = 0.0!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        Me.Detail1.Visible = False
        'GroupHeader1
        Me.GroupHeader1.BackColor = System.Drawing.Color.White
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label369, Me.Label371, Me.Label374, Me.Label373, Me.Label372, Me.Text200, Me.txtTrackingNumber, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label157, Me.Label158, Me.Label159, Me.Label169, Me.Label176, Me.txtEffectiveDate, Me.Label180, Me.Label183, Me.Label189, Me.Label190, Me.txtNOADate, Me.Line195, Me.Line196, Me.Line197, Me.Label198, Me.Label202, Me.Label205, Me.Label206, Me.Label207, Me.Label208, Me.Label209, Me.Label210, Me.txtFamilyName, Me.txtSecondaryName, Me.txtStreetAddress, Me.txtCityState, Me.txtZipCode, Me.txtTelephone, Me.Label219, Me.Label220, Me.Label165, Me.Label167, Me.Label171, Me.Label173, Me.Label175, Me.Label182, Me.Label186, Me.Label194, Me.txtAppealDate1, Me.Label397, Me.Label398, Me.Label399, Me.txtAppealDate2, Me.Line401, Me.Label402, Me.Line403, Me.Line404, Me.Box407, Me.Line408, Me.Line409, Me.txtEffectiveDateServiceAgreement, Me.Line163, Me.Label431, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.Line1, Me.Label367, Me.Label370})
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader1.Height = 4.291667!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        'Label371
        Me.Label371.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Height = 0.1979167!
        Me.Label371.HyperLink = Nothing
        Me.Label371.Left = 0.0!
        Me.Label371.Name = "Label371"
        Me.Label371.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label371.Tag = ""
        Me.Label371.Text = "  "
        Me.Label371.Top = 3.25!
        Me.Label371.Width = 8.0!
        'Label374
        Me.Label374.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label374.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label374.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label374.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label374.Height = 0.2083333!
        Me.Label374.HyperLink = Nothing
        Me.Label374.Left = 0.0!
        Me.Label374.Name = "Label374"
        Me.Label374.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label374.Tag = ""
        Me.Label374.Text = "  "
        Me.Label374.Top = 4.083333!
        Me.Label374.Width = 8.0!
        'Label373
        Me.Label373.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label373.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label373.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label373.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label373.Height = 0.6354167!
        Me.Label373.HyperLink = Nothing
        Me.Label373.Left = 0.0!
        Me.Label373.Name = "Label373"
        Me.Label373.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label373.Tag = ""
        Me.Label373.Text = "  "
        Me.Label373.Top = 3.447917!
        Me.Label373.Width = 8.0!
        'Label372
        Me.Label372.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label372.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label372.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label372.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label372.Height = 0.3333333!
        Me.Label372.HyperLink = Nothing
        Me.Label372.Left = 0.0!
        Me.Label372.Name = "Label372"
        Me.Label372.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label372.Tag = ""
        Me.Label372.Text = "  "
        Me.Label372.Top = 3.447917!
        Me.Label372.Width = 8.0!
        'Label370
        Me.Label370.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Height = 0.6354167!
        Me.Label370.HyperLink = Nothing
        Me.Label370.Left = 0.0!
        Me.Label370.Name = "Label370"
        Me.Label370.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label370.Tag = ""
        Me.Label370.Text = "  "
        Me.Label370.Top = 2.614583!
        Me.Label370.Width = 4.583333!
        'Label369
        Me.Label369.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label369.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label369.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label369.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label369.Height = 1.333333!
        Me.Label369.HyperLink = Nothing
        Me.Label369.Left = 3.75!
        Me.Label369.Name = "Label369"
        Me.Label369.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label369.Tag = ""
        Me.Label369.Text = "  "
        Me.Label369.Top = 1.083333!
        Me.Label369.Width = 4.25!
        'Label367
        Me.Label367.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label367.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label367.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label367.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label367.Height = 1.333333!
        Me.Label367.HyperLink = Nothing
        Me.Label367.Left = 0.0!
        Me.Label367.Name = "Label367"
        Me.Label367.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label367.Tag = ""
        Me.Label367.Text = "  "
        Me.Label367.Top = 1.083333!
        Me.Label367.Width = 3.75!
        'Text200
        Me.Text200.DataField = "OtherDistributionDesc"
        Me.Text200.Height = 0.1666667!
        Me.Text200.Left = 2.833333!
        Me.Text200.Name = "Text200"
        Me.Text200.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.Text200.Tag = ""
        Me.Text200.Text = "OtherDistributionDesc"
        Me.Text200.Top = 3.03125!
        Me.Text200.Width = 1.5!
        'txtTrackingNumber
        Me.txtTrackingNumber.DataField = "TrackingNumber"
        Me.txtTrackingNumber.Height = 0.1666667!
        Me.txtTrackingNumber.Left = 4.75!
        Me.txtTrackingNumber.Name = "txtTrackingNumber"
        Me.txtTrackingNumber.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.txtTrackingNumber.Tag = ""
        Me.txtTrackingNumber.Text = "TrackingNumber"
        Me.txtTrackingNumber.Top = 3.020833!
        Me.txtTrackingNumber.Width = 3.0!
        'Label2
        Me.Label2.Height = 0.15625!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "ZENROVEX Child Development Division, Notice of Action Translation (2014)"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 4.208333!
        'Label3
        Me.Label3.Height = 0.15625!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "T11-396 Spanish, Page 1 of 2"
        Me.Label3.Top = 0.1666667!
        Me.Label3.Width = 2.1875!
        'Label4
        Me.Label4.Height = 0.2916667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "NOTICE OF ACTION"
        Me.Label4.Top = 0.375!
        Me.Label4.Width = 3.5!
        'Label5
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Form CD-7617 (Rev. 6/14)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ")"
        Me.Label5.Top = 0.625!
        Me.Label5.Width = 1.416667!
        'Label157
        Me.Label157.Height = 0.2083333!
        Me.Label157.HyperLink = Nothing
        Me.Label157.Left = 0.04166667!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label157.Tag = ""
        Me.Label157.Text = "1. Aviso de resolución (Completar 1.A. o 1.B.)"
        Me.Label157.Top = 0.875!
        Me.Label157.Width = 3.583333!
        'Label158
        Me.Label158.Height = 0.1666667!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 0.04166667!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label158.Tag = ""
        Me.Label158.Text = "1.A. Solicitud de servicios"
        Me.Label158.Top = 1.083333!
        Me.Label158.Width = 1.583333!
        'Label159
        Me.Label159.Height = 0.1666667!
        Me.Label159.HyperLink = Nothing
        Me.Label159.Left = 0.08333334!
        Me.Label159.Name = "Label159"
        Me.Label159.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label159.Tag = ""
        Me.Label159.Text = "Si apela, debe presentarla antes del:"
        Me.Label159.Top = 1.697917!
        Me.Label159.Width = 1.885417!
        'Label169
        Me.Label169.Height = 0.15625!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 3.791667!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label169.Tag = ""
        Me.Label169.Text = "1.B. Destinatario de los servicios"
        Me.Label169.Top = 1.083333!
        Me.Label169.Width = 2.083333!
        'Label176
        Me.Label176.Height = 0.15625!
        Me.Label176.HyperLink = Nothing
        Me.Label176.Left = 3.833!
        Me.Label176.Name = "Label176"
        Me.Label176.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label176.Tag = ""
        Me.Label176.Text = "Fecha de vigencia de la resolución:"
        Me.Label176.Top = 1.959!
        Me.Label176.Width = 1.875!
        'txtEffectiveDate
        Me.txtEffectiveDate.DataField = "EffectiveDate"
        Me.txtEffectiveDate.Height = 0.1666667!
        Me.txtEffectiveDate.Left = 5.707667!
        Me.txtEffectiveDate.Name = "txtEffectiveDate"
        Me.txtEffectiveDate.OutputFormat = resources.GetString("txtEffectiveDate.OutputFormat")
        Me.txtEffectiveDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.txtEffectiveDate.Tag = ""
        Me.txtEffectiveDate.Text = "EffectiveDate"
        Me.txtEffectiveDate.Top = 1.939!
        Me.txtEffectiveDate.Width = 1.375!
        'Label180
        Me.Label180.Height = 0.1979167!
        Me.Label180.HyperLink = Nothing
        Me.Label180.Left = 0.04166667!
        Me.Label180.Name = "Label180"
        Me.Label180.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label180.Tag = ""
        Me.Label180.Text = "2. Distribución del aviso"
        Me.Label180.Top = 2.416667!
        Me.Label180.Width = 2.229167!
        'Label183
        Me.Label183.Height = 0.15625!
        Me.Label183.HyperLink = Nothing
        Me.Label183.Left = 0.08333334!
        Me.Label183.Name = "Label183"
        Me.Label183.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label183.Tag = ""
        Me.Label183.Text = "Iniciales del destinario: _______________"
        Me.Label183.Top = 3.010417!
        Me.Label183.Width = 2.135417!
        'Label189
        Me.Label189.Height = 0.1666667!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 2.291667!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label189.Tag = ""
        Me.Label189.Text = "Aviso enviado por correo:"
        Me.Label189.Top = 2.635417!
        Me.Label189.Width = 1.416667!
        'Label190
        Me.Label190.Height = 0.15625!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 4.625!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label190.Tag = ""
        Me.Label190.Text = "Fecha de entrega o envío por correo del aviso:"
        Me.Label190.Top = 2.4375!
        Me.Label190.Width = 2.364583!
        'txtNOADate
        Me.txtNOADate.DataField = "GiveDate"
        Me.txtNOADate.Height = 0.1666667!
        Me.txtNOADate.Left = 4.75!
        Me.txtNOADate.Name = "txtNOADate"
        Me.txtNOADate.OutputFormat = resources.GetString("txtNOADate.OutputFormat")
        Me.txtNOADate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.txtNOADate.Tag = ""
        Me.txtNOADate.Text = "GiveDate"
        Me.txtNOADate.Top = 2.625!
        Me.txtNOADate.Width = 1.375!
        'Line195
        Me.Line195.Height = 0.0!
        Me.Line195.Left = 4.75!
        Me.Line195.LineWeight = 0.0!
        Me.Line195.Name = "Line195"
        Me.Line195.Tag = ""
        Me.Line195.Top = 2.781!
        Me.Line195.Width = 2.25!
        Me.Line195.X1 = 4.75!
        Me.Line195.X2 = 7.0!
        Me.Line195.Y1 = 2.781!
        Me.Line195.Y2 = 2.781!
        'Line196
        Me.Line196.Height = 0.0!
        Me.Line196.Left = 4.75!
        Me.Line196.LineWeight = 0.0!
        Me.Line196.Name = "Line196"
        Me.Line196.Tag = ""
        Me.Line196.Top = 3.197917!
        Me.Line196.Width = 2.25!
        Me.Line196.X1 = 4.75!
        Me.Line196.X2 = 7.0!
        Me.Line196.Y1 = 3.197917!
        Me.Line196.Y2 = 3.197917!
        'Line197
        Me.Line197.Height = 0.635417!
        Me.Line197.Left = 2.208333!
        Me.Line197.LineWeight = 0.0!
        Me.Line197.Name = "Line197"
        Me.Line197.Tag = ""
        Me.Line197.Top = 2.614583!
        Me.Line197.Width = 0.0!
        Me.Line197.X1 = 2.208333!
        Me.Line197.X2 = 2.208333!
        Me.Line197.Y1 = 2.614583!
        Me.Line197.Y2 = 3.25!
        'Label198
        Me.Label198.Height = 0.15625!
        Me.Label198.HyperLink = Nothing
        Me.Label198.Left = 4.625!
        Me.Label198.Name = "Label198"
        Me.Label198.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label198.Tag = ""
        Me.Label198.Text = "N.º de control"
        Me.Label198.Top = 2.84375!
        Me.Label198.Width = 0.71875!
        'Label202
        Me.Label202.Height = 0.1979167!
        Me.Label202.HyperLink = Nothing
        Me.Label202.Left = 0.04166667!
        Me.Label202.Name = "Label202"
        Me.Label202.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label202.Tag = ""
        Me.Label202.Text = "3. Información del padre/madre/cuidador(a)"
        Me.Label202.Top = 3.25!
        Me.Label202.Width = 3.458333!
        'Label205
        Me.Label205.Height = 0.1458333!
        Me.Label205.HyperLink = Nothing
        Me.Label205.Left = 0.04166667!
        Me.Label205.Name = "Label205"
        Me.Label205.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.Label205.Tag = ""
        Me.Label205.Text = "Padre/madre/cuidador(a) A"
        Me.Label205.Top = 3.447917!
        Me.Label205.Width = 1.208333!
        'Label206
        Me.Label206.Height = 0.1458333!
        Me.Label206.HyperLink = Nothing
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class

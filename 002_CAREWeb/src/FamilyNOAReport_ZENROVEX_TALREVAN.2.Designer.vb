Imports System.ComponentModel
Imports System.Drawing
Imports GrapeCity.ActiveReports
Imports DDCssLib
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Partial Public Class FamilyNOAReport_ZENROVEX_TALREVAN
    Inherits GrapeCity.ActiveReports.SectionReport

    <DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_TALREVAN))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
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
        Me.txtEffectiveDateServiceAgreement = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line163 = New GrapeCity.ActiveReports.SectionReportModel.Line()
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
        Me.Label409 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label428 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box410 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label182 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label186 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label194 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label412 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label413 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line433 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox12 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox13 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkOther = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox15 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox16 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox17 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox18 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox19 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SubChildrenSchedule = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line151 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtHoursText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label150 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtFamilyID_FeeHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEffectiveDate_FeeHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label378 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPScDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPVacDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFamilyFee = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHourly = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPTDaily = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFTDaily = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.GroupFooter4 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label380 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label379 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.CheckBox11 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.GroupFooter5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader6 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtReason = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label227 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label228 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter6 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader7 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label264 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label265 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label266 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line267 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line268 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line269 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpecialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label274 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter7 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader8 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label277 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label278 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label279 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter8 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader9 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label393 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label392 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label280 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label281 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label283 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Text315 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text317 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text318 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text320 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label321 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label323 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label325 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label327 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text332 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label334 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label365 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line310 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line311 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line312 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line313 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line314 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label383 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label384 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label385 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label386 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label387 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label388 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label389 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label390 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label391 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilySpecialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label322 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label324 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label326 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label328 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter9 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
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
        CType(Me.txtEffectiveDateServiceAgreement, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label409, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label428, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label412, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label413, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOther, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHoursText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID_FeeHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEffectiveDate_FeeHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label378, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPScDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPVacDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamilyFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHourly, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPTDaily, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFTDaily, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label380, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label379, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReason, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label265, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label266, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label274, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label277, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label278, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label393, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label392, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Text315, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text317, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text318, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text320, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label321, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label323, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label325, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text332, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label334, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label384, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label385, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label386, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label387, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label388, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label389, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label390, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label391, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilySpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label322, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label324, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label328, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'GroupHeader1
        '
        Me.GroupHeader1.BackColor = System.Drawing.Color.White
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box371, Me.Label219, Me.Label220, Me.Label376, Me.txtOtherDistributionDesc, Me.txtTrackingNumber, Me.Box179, Me.Label180, Me.Label183, Me.Label189, Me.Label190, Me.txtNOADate, Me.Line196, Me.Label198, Me.Label202, Me.Label205, Me.Label206, Me.Label210, Me.txtFamilyName, Me.txtSecondaryName, Me.txtStreetAddress, Me.txtCityState, Me.txtZipCode, Me.txtPrimaryHomePhone, Me.txtCityStateZip, Me.Label370, Me.Label371, Me.Label158, Me.txtEffectiveDateServiceAgreement, Me.Line163, Me.Label169, Me.Label176, Me.txtEffectiveDateActions, Me.Line178, Me.Label165, Me.Label167, Me.Label171, Me.Label173, Me.Label175, Me.Label415, Me.txtAppealDate, Me.Line417, Me.Label420, Me.txtAppealDate1, Me.Line422, Me.Label423, Me.Label409, Me.Label428, Me.Box410, Me.Label182, Me.Label186, Me.Label194, Me.Label412, Me.Label413, Me.Label2, Me.Label3, Me.Label5, Me.Line433, Me.Label4, Me.CheckBox12, Me.CheckBox13, Me.chkOther, Me.CheckBox15, Me.CheckBox16, Me.CheckBox17, Me.CheckBox18, Me.CheckBox19, Me.Line1, Me.Line2})
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader1.Height = 3.916!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Box371
        '
        Me.Box371.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box371.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box371.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box371.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box371.Height = 1.458333!
        Me.Box371.Left = 4.552!
        Me.Box371.LineWeight = 0.0!
        Me.Box371.Name = "Box371"
        Me.Box371.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box371.Tag = ""
        Me.Box371.Top = 2.208!
        Me.Box371.Width = 3.458333!
        '
        'Label219
        '
        Me.Label219.Height = 0.2083333!
        Me.Label219.HyperLink = Nothing
        Me.Label219.Left = 0.01!
        Me.Label219.Name = "Label219"
        Me.Label219.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label219.Tag = ""
        Me.Label219.Text = "4. Approved Child Care Services"
        Me.Label219.Top = 3.6875!
        Me.Label219.Width = 2.25!
        '
        'Label220
        '
        Me.Label220.Height = 0.1666667!
        Me.Label220.HyperLink = Nothing
        Me.Label220.Left = 2.218333!
        Me.Label220.Name = "Label220"
        Me.Label220.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label220.Tag = ""
        Me.Label220.Text = "(Complete all information for each child approved for services.)"
        Me.Label220.Top = 3.708333!
        Me.Label220.Width = 4.333333!
        '
        'Label376
        '
        Me.Label376.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label376.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label376.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label376.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label376.Height = 0.2493056!
        Me.Label376.HyperLink = Nothing
        Me.Label376.Left = 0.01!
        Me.Label376.Name = "Label376"
        Me.Label376.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label376.Tag = ""
        Me.Label376.Text = "  "
        Me.Label376.Top = 3.666667!
        Me.Label376.Width = 8.0!
        '
        'txtOtherDistributionDesc
        '
        Me.txtOtherDistributionDesc.DataField = "OtherDistributionDesc"
        Me.txtOtherDistributionDesc.Height = 0.1666667!
        Me.txtOtherDistributionDesc.Left = 5.155833!
        Me.txtOtherDistributionDesc.Name = "txtOtherDistributionDesc"
        Me.txtOtherDistributionDesc.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtOtherDistributionDesc.Tag = ""
        Me.txtOtherDistributionDesc.Text = "OtherDistributionDesc"
        Me.txtOtherDistributionDesc.Top = 3.020833!
        Me.txtOtherDistributionDesc.Width = 1.979167!
        '
        'txtTrackingNumber
        '
        Me.txtTrackingNumber.DataField = "TrackingNumber"
        Me.txtTrackingNumber.Height = 0.1666667!
        Me.txtTrackingNumber.Left = 5.426667!
        Me.txtTrackingNumber.Name = "txtTrackingNumber"
        Me.txtTrackingNumber.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtTrackingNumber.Tag = ""
        Me.txtTrackingNumber.Text = "TrackingNumber"
        Me.txtTrackingNumber.Top = 3.4375!
        Me.txtTrackingNumber.Width = 1.375!
        '
        'Box179
        '
        Me.Box179.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box179.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box179.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box179.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box179.Height = 1.457639!
        Me.Box179.Left = 0.01!
        Me.Box179.LineWeight = 0.0!
        Me.Box179.Name = "Box179"
        Me.Box179.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box179.Tag = ""
        Me.Box179.Top = 2.208333!
        Me.Box179.Width = 4.541667!
        '
        'Label180
        '
        Me.Label180.Height = 0.2083333!
        Me.Label180.HyperLink = Nothing
        Me.Label180.Left = 4.593333!
        Me.Label180.Name = "Label180"
        Me.Label180.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label180.Tag = ""
        Me.Label180.Text = "3. Distribution of Notice"
        Me.Label180.Top = 2.25!
        Me.Label180.Width = 2.083333!
        '
        'Label183
        '
        Me.Label183.Height = 0.15625!
        Me.Label183.HyperLink = Nothing
        Me.Label183.Left = 6.468333!
        Me.Label183.Name = "Label183"
        Me.Label183.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label183.Tag = ""
        Me.Label183.Text = "Recipient's initials:  __________________"
        Me.Label183.Top = 2.5!
        Me.Label183.Width = 1.5!
        '
        'Label189
        '
        Me.Label189.Height = 0.15625!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 4.614167!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label189.Tag = ""
        Me.Label189.Text = "Notice Mailed:"
        Me.Label189.Top = 2.708333!
        Me.Label189.Width = 0.7604167!
        '
        'Label190
        '
        Me.Label190.Height = 0.1666667!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 4.593333!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label190.Tag = ""
        Me.Label190.Text = "Date Notice Given or Mailed:"
        Me.Label190.Top = 3.270833!
        Me.Label190.Width = 1.541667!
        '
        'txtNOADate
        '
        Me.txtNOADate.DataField = "GiveDate"
        Me.txtNOADate.Height = 0.1666667!
        Me.txtNOADate.Left = 6.135!
        Me.txtNOADate.Name = "txtNOADate"
        Me.txtNOADate.OutputFormat = "MM/dd/yyyy"
        Me.txtNOADate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.txtNOADate.Tag = ""
        Me.txtNOADate.Text = "GiveDate"
        Me.txtNOADate.Top = 3.270833!
        Me.txtNOADate.Width = 1.375!
        '
        'Line196
        '
        Me.Line196.Height = 0.0004999638!
        Me.Line196.Left = 5.145417!
        Me.Line196.LineWeight = 0.0!
        Me.Line196.Name = "Line196"
        Me.Line196.Tag = ""
        Me.Line196.Top = 3.187!
        Me.Line196.Width = 2.020583!
        Me.Line196.X1 = 5.145417!
        Me.Line196.X2 = 7.166!
        Me.Line196.Y1 = 3.1875!
        Me.Line196.Y2 = 3.187!
        '
        'Label198
        '
        Me.Label198.Height = 0.1666667!
        Me.Label198.HyperLink = Nothing
        Me.Label198.Left = 4.593333!
        Me.Label198.Name = "Label198"
        Me.Label198.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label198.Tag = ""
        Me.Label198.Text = "Tracking No."
        Me.Label198.Top = 3.4375!
        Me.Label198.Width = 0.8333333!
        '
        'Label202
        '
        Me.Label202.Height = 0.2083333!
        Me.Label202.HyperLink = Nothing
        Me.Label202.Left = 0.01!
        Me.Label202.Name = "Label202"
        Me.Label202.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label202.Tag = ""
        Me.Label202.Text = "2. Parent/Caretaker Information"
        Me.Label202.Top = 2.25!
        Me.Label202.Width = 2.833333!
        '
        'Label205
        '
        Me.Label205.Height = 0.125!
        Me.Label205.HyperLink = Nothing
        Me.Label205.Left = 0.01!
        Me.Label205.Name = "Label205"
        Me.Label205.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label205.Tag = ""
        Me.Label205.Text = "Parent/Caretaker A"
        Me.Label205.Top = 2.458333!
        Me.Label205.Width = 1.041667!
        '
        'Label206
        '
        Me.Label206.Height = 0.125!
        Me.Label206.HyperLink = Nothing
        Me.Label206.Left = 2.280833!
        Me.Label206.Name = "Label206"
        Me.Label206.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label206.Tag = ""
        Me.Label206.Text = "Parent/Caretaker B"
        Me.Label206.Top = 2.458333!
        Me.Label206.Width = 1.041667!
        '
        'Label210
        '
        Me.Label210.Height = 0.125!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 0.01!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label210.Tag = ""
        Me.Label210.Text = "Telephone"
        Me.Label210.Top = 3.125!
        Me.Label210.Width = 0.7916667!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 0.09333334!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 2.583333!
        Me.txtFamilyName.Width = 2.083333!
        '
        'txtSecondaryName
        '
        Me.txtSecondaryName.DataField = "SecondaryName"
        Me.txtSecondaryName.Height = 0.1666667!
        Me.txtSecondaryName.Left = 2.385!
        Me.txtSecondaryName.Name = "txtSecondaryName"
        Me.txtSecondaryName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtSecondaryName.Tag = ""
        Me.txtSecondaryName.Text = "SecondaryName"
        Me.txtSecondaryName.Top = 2.583333!
        Me.txtSecondaryName.Width = 2.083333!
        '
        'txtStreetAddress
        '
        Me.txtStreetAddress.DataField = "StreetAddress"
        Me.txtStreetAddress.Height = 0.1666667!
        Me.txtStreetAddress.Left = 0.09333334!
        Me.txtStreetAddress.Name = "txtStreetAddress"
        Me.txtStreetAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtStreetAddress.Tag = ""
        Me.txtStreetAddress.Text = "StreetAddress"
        Me.txtStreetAddress.Top = 2.75!
        Me.txtStreetAddress.Width = 2.083333!
        '
        'txtCityState
        '
        Me.txtCityState.DataField = "CityState"
        Me.txtCityState.Height = 0.1666667!
        Me.txtCityState.Left = 2.01!
        Me.txtCityState.Name = "txtCityState"
        Me.txtCityState.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtCityState.Tag = ""
        Me.txtCityState.Text = "CityState"
        Me.txtCityState.Top = 3.25!
        Me.txtCityState.Visible = False
        Me.txtCityState.Width = 0.375!
        '
        'txtZipCode
        '
        Me.txtZipCode.DataField = "ZipCode"
        Me.txtZipCode.Height = 0.1666667!
        Me.txtZipCode.Left = 2.51!
        Me.txtZipCode.Name = "txtZipCode"
        Me.txtZipCode.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtZipCode.Tag = ""
        Me.txtZipCode.Text = "ZipCode"
        Me.txtZipCode.Top = 3.25!
        Me.txtZipCode.Visible = False
        Me.txtZipCode.Width = 0.375!
        '
        'txtPrimaryHomePhone
        '
        Me.txtPrimaryHomePhone.DataField = "PrimaryHomePhone"
        Me.txtPrimaryHomePhone.Height = 0.1666667!
        Me.txtPrimaryHomePhone.Left = 0.09333334!
        Me.txtPrimaryHomePhone.Name = "txtPrimaryHomePhone"
        Me.txtPrimaryHomePhone.OutputFormat = "###-###-####"
        Me.txtPrimaryHomePhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtPrimaryHomePhone.Tag = ""
        Me.txtPrimaryHomePhone.Text = "=FormatField([PrimaryHomePhone],""PhoneNumber"")"
        Me.txtPrimaryHomePhone.Top = 3.260417!
        Me.txtPrimaryHomePhone.Width = 1.791667!
        '
        'txtCityStateZip
        '
        Me.txtCityStateZip.DataField = "CityStateZip"
        Me.txtCityStateZip.Height = 0.1666667!
        Me.txtCityStateZip.Left = 0.09333334!
        Me.txtCityStateZip.Name = "txtCityStateZip"
        Me.txtCityStateZip.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtCityStateZip.Tag = ""
        Me.txtCityStateZip.Text = "CityStateZip"
        Me.txtCityStateZip.Top = 2.916667!
        Me.txtCityStateZip.Width = 2.083333!
        '
        'Label370
        '
        Me.Label370.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Height = 1.166667!
        Me.Label370.HyperLink = Nothing
        Me.Label370.Left = 0.01!
        Me.Label370.Name = "Label370"
        Me.Label370.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label370.Tag = ""
        Me.Label370.Text = "  "
        Me.Label370.Top = 1.041667!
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
        Me.Label371.Left = 3.76!
        Me.Label371.Name = "Label371"
        Me.Label371.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label371.Tag = ""
        Me.Label371.Text = "  "
        Me.Label371.Top = 1.041667!
        Me.Label371.Width = 4.25!
        '
        'Label158
        '
        Me.Label158.Height = 0.1666667!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 0.05166667!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
    "left"
        Me.Label158.Tag = ""
        Me.Label158.Text = "1.A. Application for Services"
        Me.Label158.Top = 1.0625!
        Me.Label158.Width = 1.833333!
        '
        'txtEffectiveDateServiceAgreement
        '
        Me.txtEffectiveDateServiceAgreement.DataField = "CertStartDate"
        Me.txtEffectiveDateServiceAgreement.Height = 0.1666667!
        Me.txtEffectiveDateServiceAgreement.Left = 1.885!
        Me.txtEffectiveDateServiceAgreement.Name = "txtEffectiveDateServiceAgreement"
        Me.txtEffectiveDateServiceAgreement.OutputFormat = "MM/dd/yyyy"
        Me.txtEffectiveDateServiceAgreement.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.txtEffectiveDateServiceAgreement.Tag = ""
        Me.txtEffectiveDateServiceAgreement.Text = "CertStartDate"
        Me.txtEffectiveDateServiceAgreement.Top = 1.270833!
        Me.txtEffectiveDateServiceAgreement.Width = 1.375!
        '
        'Line163
        '
        Me.Line163.Height = 0.0!
        Me.Line163.Left = 1.885!
        Me.Line163.LineWeight = 0.0!
        Me.Line163.Name = "Line163"
        Me.Line163.Tag = ""
        Me.Line163.Top = 1.4375!
        Me.Line163.Width = 1.354167!
        Me.Line163.X1 = 1.885!
        Me.Line163.X2 = 3.239167!
        Me.Line163.Y1 = 1.4375!
        Me.Line163.Y2 = 1.4375!
        '
        'Label169
        '
        Me.Label169.Height = 0.1666667!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 3.801667!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
    "left"
        Me.Label169.Tag = ""
        Me.Label169.Text = "1.B. Recipient of Services"
        Me.Label169.Top = 1.0625!
        Me.Label169.Width = 1.666667!
        '
        'Label176
        '
        Me.Label176.Height = 0.1666667!
        Me.Label176.HyperLink = Nothing
        Me.Label176.Left = 3.843333!
        Me.Label176.Name = "Label176"
        Me.Label176.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label176.Tag = ""
        Me.Label176.Text = "Effective Date of Action:"
        Me.Label176.Top = 1.833333!
        Me.Label176.Width = 1.416667!
        '
        'txtEffectiveDateActions
        '
        Me.txtEffectiveDateActions.DataField = "EffectiveDate"
        Me.txtEffectiveDateActions.Height = 0.1666667!
        Me.txtEffectiveDateActions.Left = 5.218333!
        Me.txtEffectiveDateActions.Name = "txtEffectiveDateActions"
        Me.txtEffectiveDateActions.OutputFormat = "MM/dd/yyyy"
        Me.txtEffectiveDateActions.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtEffectiveDateActions.Tag = ""
        Me.txtEffectiveDateActions.Text = "EffectiveDate"
        Me.txtEffectiveDateActions.Top = 1.833333!
        Me.txtEffectiveDateActions.Width = 1.375!
        '
        'Line178
        '
        Me.Line178.Height = 0.0!
        Me.Line178.Left = 5.218333!
        Me.Line178.LineWeight = 0.0!
        Me.Line178.Name = "Line178"
        Me.Line178.Tag = ""
        Me.Line178.Top = 2.0!
        Me.Line178.Width = 1.812667!
        Me.Line178.X1 = 5.218333!
        Me.Line178.X2 = 7.031!
        Me.Line178.Y1 = 2.0!
        Me.Line178.Y2 = 2.0!
        '
        'Label165
        '
        Me.Label165.Height = 0.1666667!
        Me.Label165.HyperLink = Nothing
        Me.Label165.Left = 0.2495833!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label165.Tag = ""
        Me.Label165.Text = "Services Approved to Begin:"
        Me.Label165.Top = 1.270833!
        Me.Label165.Width = 1.59375!
        '
        'Label167
        '
        Me.Label167.Height = 0.1666667!
        Me.Label167.HyperLink = Nothing
        Me.Label167.Left = 0.2495833!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label167.Tag = ""
        Me.Label167.Text = "Services Denied"
        Me.Label167.Top = 1.5!
        Me.Label167.Width = 1.21875!
        '
        'Label171
        '
        Me.Label171.Height = 0.1666667!
        Me.Label171.HyperLink = Nothing
        Me.Label171.Left = 3.999583!
        Me.Label171.Name = "Label171"
        Me.Label171.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label171.Tag = ""
        Me.Label171.Text = "Change in Service"
        Me.Label171.Top = 1.270833!
        Me.Label171.Width = 1.59375!
        '
        'Label173
        '
        Me.Label173.Height = 0.1666667!
        Me.Label173.HyperLink = Nothing
        Me.Label173.Left = 3.999583!
        Me.Label173.Name = "Label173"
        Me.Label173.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label173.Tag = ""
        Me.Label173.Text = "Termination of Service"
        Me.Label173.Top = 1.458333!
        Me.Label173.Width = 1.59375!
        '
        'Label175
        '
        Me.Label175.Height = 0.1666667!
        Me.Label175.HyperLink = Nothing
        Me.Label175.Left = 3.999583!
        Me.Label175.Name = "Label175"
        Me.Label175.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label175.Tag = ""
        Me.Label175.Text = "Termination of Service for Delinquent Fees"
        Me.Label175.Top = 1.645833!
        Me.Label175.Width = 2.635417!
        '
        'Label415
        '
        Me.Label415.Height = 0.1666667!
        Me.Label415.HyperLink = Nothing
        Me.Label415.Left = 3.843333!
        Me.Label415.Name = "Label415"
        Me.Label415.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label415.Tag = ""
        Me.Label415.Text = "If appealed, date appeal is due by:"
        Me.Label415.Top = 2.020833!
        Me.Label415.Width = 1.833333!
        '
        'txtAppealDate
        '
        Me.txtAppealDate.DataField = "AppealDate2"
        Me.txtAppealDate.Height = 0.1666667!
        Me.txtAppealDate.Left = 5.676667!
        Me.txtAppealDate.Name = "txtAppealDate"
        Me.txtAppealDate.OutputFormat = "MM/dd/yyyy"
        Me.txtAppealDate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.txtAppealDate.Tag = ""
        Me.txtAppealDate.Text = "AppealDate2"
        Me.txtAppealDate.Top = 2.020833!
        Me.txtAppealDate.Width = 1.375!
        '
        'Line417
        '
        Me.Line417.Height = 0.0!
        Me.Line417.Left = 5.676667!
        Me.Line417.LineWeight = 0.0!
        Me.Line417.Name = "Line417"
        Me.Line417.Tag = ""
        Me.Line417.Top = 2.177083!
        Me.Line417.Width = 1.354166!
        Me.Line417.X1 = 5.676667!
        Me.Line417.X2 = 7.030833!
        Me.Line417.Y1 = 2.177083!
        Me.Line417.Y2 = 2.177083!
        '
        'Label420
        '
        Me.Label420.Height = 0.1666667!
        Me.Label420.HyperLink = Nothing
        Me.Label420.Left = 0.2495833!
        Me.Label420.Name = "Label420"
        Me.Label420.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label420.Tag = ""
        Me.Label420.Text = "If appealed, appeal is due by:"
        Me.Label420.Top = 1.6875!
        Me.Label420.Width = 1.552083!
        '
        'txtAppealDate1
        '
        Me.txtAppealDate1.DataField = "AppealDate1"
        Me.txtAppealDate1.Height = 0.1666667!
        Me.txtAppealDate1.Left = 1.885!
        Me.txtAppealDate1.Name = "txtAppealDate1"
        Me.txtAppealDate1.OutputFormat = "MM/dd/yyyy"
        Me.txtAppealDate1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.txtAppealDate1.Tag = ""
        Me.txtAppealDate1.Text = "AppealDate1"
        Me.txtAppealDate1.Top = 1.6875!
        Me.txtAppealDate1.Width = 1.375!
        '
        'Line422
        '
        Me.Line422.Height = 0.0!
        Me.Line422.Left = 1.885!
        Me.Line422.LineWeight = 0.0!
        Me.Line422.Name = "Line422"
        Me.Line422.Tag = ""
        Me.Line422.Top = 1.854167!
        Me.Line422.Width = 1.354167!
        Me.Line422.X1 = 1.885!
        Me.Line422.X2 = 3.239167!
        Me.Line422.Y1 = 1.854167!
        Me.Line422.Y2 = 1.854167!
        '
        'Label423
        '
        Me.Label423.Height = 0.1666667!
        Me.Label423.HyperLink = Nothing
        Me.Label423.Left = 0.09333334!
        Me.Label423.Name = "Label423"
        Me.Label423.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-align" &
    ": center"
        Me.Label423.Tag = ""
        Me.Label423.Text = "(Note: Appeal instructions are on reverse side.)"
        Me.Label423.Top = 2.020833!
        Me.Label423.Width = 3.625!
        '
        'Label409
        '
        Me.Label409.Height = 0.2083333!
        Me.Label409.HyperLink = Nothing
        Me.Label409.Left = 0.01!
        Me.Label409.Name = "Label409"
        Me.Label409.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label409.Tag = ""
        Me.Label409.Text = "1. Notice of Action (Complete Either 1.A.      1.B.)"
        Me.Label409.Top = 0.8333333!
        Me.Label409.Width = 3.375!
        '
        'Label428
        '
        Me.Label428.Height = 0.1979167!
        Me.Label428.HyperLink = Nothing
        Me.Label428.Left = 2.6975!
        Me.Label428.Name = "Label428"
        Me.Label428.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label428.Tag = ""
        Me.Label428.Text = "or"
        Me.Label428.Top = 0.8333333!
        Me.Label428.Width = 0.1979167!
        '
        'Box410
        '
        Me.Box410.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box410.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box410.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box410.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box410.Height = 0.2083333!
        Me.Box410.Left = 0.01!
        Me.Box410.LineWeight = 0.0!
        Me.Box410.Name = "Box410"
        Me.Box410.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box410.Tag = ""
        Me.Box410.Top = 0.8333333!
        Me.Box410.Width = 8.0!
        '
        'Label182
        '
        Me.Label182.Height = 0.1666667!
        Me.Label182.HyperLink = Nothing
        Me.Label182.Left = 4.770417!
        Me.Label182.Name = "Label182"
        Me.Label182.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label182.Tag = ""
        Me.Label182.Text = "Notice Given to Parent/Caretaker"
        Me.Label182.Top = 2.5!
        Me.Label182.Width = 1.677083!
        '
        'Label186
        '
        Me.Label186.Height = 0.15625!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 4.770417!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label186.Tag = ""
        Me.Label186.Text = "First Class"
        Me.Label186.Top = 2.875!
        Me.Label186.Width = 0.5833333!
        '
        'Label194
        '
        Me.Label194.Height = 0.1666667!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 4.770417!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label194.Tag = ""
        Me.Label194.Text = "Other:"
        Me.Label194.Top = 3.041667!
        Me.Label194.Width = 0.4270833!
        '
        'Label412
        '
        Me.Label412.Height = 0.15625!
        Me.Label412.HyperLink = Nothing
        Me.Label412.Left = 2.364167!
        Me.Label412.Name = "Label412"
        Me.Label412.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label412.Tag = ""
        Me.Label412.Text = "Date"
        Me.Label412.Top = 1.4375!
        Me.Label412.Width = 0.2916667!
        '
        'Label413
        '
        Me.Label413.Height = 0.15625!
        Me.Label413.HyperLink = Nothing
        Me.Label413.Left = 2.364167!
        Me.Label413.Name = "Label413"
        Me.Label413.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label413.Tag = ""
        Me.Label413.Text = "Date"
        Me.Label413.Top = 1.854167!
        Me.Label413.Width = 0.2916667!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.01!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "California State Department of Education"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 3.833333!
        '
        'Label3
        '
        Me.Label3.Height = 0.1666667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.01!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Child Development Division "
        Me.Label3.Top = 0.1666667!
        Me.Label3.Width = 3.833333!
        '
        'Label5
        '
        Me.Label5.Height = 0.1354167!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.01!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Form CD-7617 (Rev. 6/14)"
        Me.Label5.Top = 0.6041667!
        Me.Label5.Width = 3.03125!
        '
        'Line433
        '
        Me.Line433.Height = 0.0!
        Me.Line433.Left = 5.41625!
        Me.Line433.LineWeight = 0.0!
        Me.Line433.Name = "Line433"
        Me.Line433.Tag = ""
        Me.Line433.Top = 3.614583!
        Me.Line433.Width = 1.75!
        Me.Line433.X1 = 5.41625!
        Me.Line433.X2 = 7.16625!
        Me.Line433.Y1 = 3.614583!
        Me.Line433.Y2 = 3.614583!
        '
        'Label4
        '
        Me.Label4.Height = 0.2711667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.01!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "NOTICE OF ACTION"
        Me.Label4.Top = 0.333!
        Me.Label4.Width = 3.03125!
        '
        'CheckBox12
        '
        Me.CheckBox12.DataField = "Given"
        Me.CheckBox12.Height = 0.1667!
        Me.CheckBox12.Left = 4.6142!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = "CheckBox12"
        Me.CheckBox12.Top = 2.5208!
        Me.CheckBox12.Width = 0.1806!
        '
        'CheckBox13
        '
        Me.CheckBox13.DataField = "Mailed"
        Me.CheckBox13.Height = 0.1667!
        Me.CheckBox13.Left = 4.6142!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = "CheckBox13"
        Me.CheckBox13.Top = 2.8958!
        Me.CheckBox13.Width = 0.1806!
        '
        'chkOther
        '
        Me.chkOther.DataField = "OtherDistribution"
        Me.chkOther.Height = 0.1667!
        Me.chkOther.Left = 4.6142!
        Me.chkOther.Name = "chkOther"
        Me.chkOther.Style = "color: Black"
        Me.chkOther.Text = "CheckBox14"
        Me.chkOther.Top = 3.0625!
        Me.chkOther.Width = 0.1806!
        '
        'CheckBox15
        '
        Me.CheckBox15.DataField = "InitialApproval"
        Me.CheckBox15.Height = 0.1667!
        Me.CheckBox15.Left = 0.0933!
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Style = ""
        Me.CheckBox15.Text = "CheckBox15"
        Me.CheckBox15.Top = 1.2917!
        Me.CheckBox15.Width = 0.1806!
        '
        'CheckBox16
        '
        Me.CheckBox16.DataField = "Denied"
        Me.CheckBox16.Height = 0.1667!
        Me.CheckBox16.Left = 0.0933!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Style = ""
        Me.CheckBox16.Text = "CheckBox16"
        Me.CheckBox16.Top = 1.5208!
        Me.CheckBox16.Width = 0.1806!
        '
        'CheckBox17
        '
        Me.CheckBox17.DataField = "Change"
        Me.CheckBox17.Height = 0.1667!
        Me.CheckBox17.Left = 3.8433!
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Style = ""
        Me.CheckBox17.Text = "CheckBox17"
        Me.CheckBox17.Top = 1.2917!
        Me.CheckBox17.Width = 0.1806!
        '
        'CheckBox18
        '
        Me.CheckBox18.DataField = "Terminated"
        Me.CheckBox18.Height = 0.1667!
        Me.CheckBox18.Left = 3.843!
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Style = ""
        Me.CheckBox18.Text = "CheckBox18"
        Me.CheckBox18.Top = 1.4792!
        Me.CheckBox18.Width = 0.1806!
        '
        'CheckBox19
        '
        Me.CheckBox19.DataField = "DelinquentFee"
        Me.CheckBox19.Height = 0.1667!
        Me.CheckBox19.Left = 3.8433!
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Style = ""
        Me.CheckBox19.Text = "CheckBox19"
        Me.CheckBox19.Top = 1.6667!
        Me.CheckBox19.Width = 0.1806!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 6.073!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 3.437!
        Me.Line1.Width = 1.093!
        Me.Line1.X1 = 6.073!
        Me.Line1.X2 = 7.166!
        Me.Line1.Y1 = 3.437!
        Me.Line1.Y2 = 3.437!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 7.437001!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 2.656!
        Me.Line2.Width = 0.5309978!
        Me.Line2.X1 = 7.437001!
        Me.Line2.X2 = 7.967999!
        Me.Line2.Y1 = 2.656!
        Me.Line2.Y2 = 2.656!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.BackColor = System.Drawing.Color.White
        Me.GroupHeader2.CanShrink = True
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubChildrenSchedule})
        Me.GroupHeader2.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader2.Height = 1.375!
        Me.GroupHeader2.KeepTogether = True
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'SubChildrenSchedule
        '
        Me.SubChildrenSchedule.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubChildrenSchedule.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubChildrenSchedule.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubChildrenSchedule.CloseBorder = False
        Me.SubChildrenSchedule.Height = 1.375!
        Me.SubChildrenSchedule.Left = 0.01!
        Me.SubChildrenSchedule.Name = "SubChildrenSchedule"
        Me.SubChildrenSchedule.Report = Nothing
        Me.SubChildrenSchedule.ReportName = "rptFamilyNOA_ChildrenSchedule"
        Me.SubChildrenSchedule.Top = 0.0!
        Me.SubChildrenSchedule.Width = 8.0!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'GroupHeader3
        '
        Me.GroupHeader3.BackColor = System.Drawing.Color.White
        Me.GroupHeader3.CanShrink = True
        Me.GroupHeader3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line151, Me.txtHoursText, Me.Label150})
        Me.GroupHeader3.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader3.Height = 0.4166667!
        Me.GroupHeader3.KeepTogether = True
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'Line151
        '
        Me.Line151.Height = 0.4166667!
        Me.Line151.Left = 0.5100001!
        Me.Line151.LineWeight = 0.0!
        Me.Line151.Name = "Line151"
        Me.Line151.Tag = ""
        Me.Line151.Top = 0.0!
        Me.Line151.Width = 0.0!
        Me.Line151.X1 = 0.5100001!
        Me.Line151.X2 = 0.5100001!
        Me.Line151.Y1 = 0.0!
        Me.Line151.Y2 = 0.4166667!
        '
        'txtHoursText
        '
        Me.txtHoursText.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHoursText.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHoursText.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHoursText.DataField = "HoursText"
        Me.txtHoursText.Height = 0.4166667!
        Me.txtHoursText.Left = 0.5100001!
        Me.txtHoursText.Name = "txtHoursText"
        Me.txtHoursText.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        Me.txtHoursText.Tag = ""
        Me.txtHoursText.Text = "HoursText"
        Me.txtHoursText.Top = 0.0!
        Me.txtHoursText.Width = 7.5!
        '
        'Label150
        '
        Me.Label150.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label150.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label150.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Height = 0.4166667!
        Me.Label150.HyperLink = Nothing
        Me.Label150.Left = 0.01000005!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "color: Black; font-weight: normal; text-align: center"
        Me.Label150.Tag = ""
        Me.Label150.Text = "Hours" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Memo:"
        Me.Label150.Top = 0.0!
        Me.Label150.Width = 0.5!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0.0!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'GroupHeader4
        '
        Me.GroupHeader4.BackColor = System.Drawing.Color.White
        Me.GroupHeader4.CanGrow = False
        Me.GroupHeader4.CanShrink = True
        Me.GroupHeader4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFamilyID_FeeHeader, Me.txtEffectiveDate_FeeHeader, Me.Label378, Me.txtPScDay, Me.txtPVacDay, Me.lblFamilyFee, Me.lblHourly, Me.lblPTDaily, Me.lblFTDaily, Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection})
        Me.GroupHeader4.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader4.Height = 0.6583334!
        Me.GroupHeader4.KeepTogether = True
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'txtFamilyID_FeeHeader
        '
        Me.txtFamilyID_FeeHeader.DataField = "FamilyID"
        Me.txtFamilyID_FeeHeader.Height = 0.1666667!
        Me.txtFamilyID_FeeHeader.Left = 6.177334!
        Me.txtFamilyID_FeeHeader.Name = "txtFamilyID_FeeHeader"
        Me.txtFamilyID_FeeHeader.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtFamilyID_FeeHeader.Tag = ""
        Me.txtFamilyID_FeeHeader.Text = "FamilyID"
        Me.txtFamilyID_FeeHeader.Top = 0.0003333315!
        Me.txtFamilyID_FeeHeader.Visible = False
        Me.txtFamilyID_FeeHeader.Width = 0.375!
        '
        'txtEffectiveDate_FeeHeader
        '
        Me.txtEffectiveDate_FeeHeader.DataField = "EffectiveDate"
        Me.txtEffectiveDate_FeeHeader.Height = 0.1666667!
        Me.txtEffectiveDate_FeeHeader.Left = 6.635667!
        Me.txtEffectiveDate_FeeHeader.Name = "txtEffectiveDate_FeeHeader"
        Me.txtEffectiveDate_FeeHeader.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtEffectiveDate_FeeHeader.Tag = ""
        Me.txtEffectiveDate_FeeHeader.Text = "EffectiveDate"
        Me.txtEffectiveDate_FeeHeader.Top = 0.0003333315!
        Me.txtEffectiveDate_FeeHeader.Visible = False
        Me.txtEffectiveDate_FeeHeader.Width = 0.375!
        '
        'Label378
        '
        Me.Label378.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label378.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label378.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label378.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label378.Height = 0.25!
        Me.Label378.HyperLink = Nothing
        Me.Label378.Left = 0.01066709!
        Me.Label378.Name = "Label378"
        Me.Label378.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label378.Tag = ""
        Me.Label378.Text = "  "
        Me.Label378.Top = 0.0003333315!
        Me.Label378.Width = 8.0!
        '
        'txtPScDay
        '
        Me.txtPScDay.DataField = "PartTimeFee"
        Me.txtPScDay.Height = 0.1666667!
        Me.txtPScDay.Left = 2.802334!
        Me.txtPScDay.Name = "txtPScDay"
        Me.txtPScDay.OutputFormat = "$#,##0.00"
        Me.txtPScDay.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtPScDay.Tag = ""
        Me.txtPScDay.Text = "PartTimeFee"
        Me.txtPScDay.Top = 0.042!
        Me.txtPScDay.Width = 0.6666667!
        '
        'txtPVacDay
        '
        Me.txtPVacDay.DataField = "FullTimeFee"
        Me.txtPVacDay.Height = 0.1666667!
        Me.txtPVacDay.Left = 4.135667!
        Me.txtPVacDay.Name = "txtPVacDay"
        Me.txtPVacDay.OutputFormat = "$#,##0.00"
        Me.txtPVacDay.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtPVacDay.Tag = ""
        Me.txtPVacDay.Text = "FullTimeFee"
        Me.txtPVacDay.Top = 0.042!
        Me.txtPVacDay.Width = 0.6666667!
        '
        'lblFamilyFee
        '
        Me.lblFamilyFee.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFamilyFee.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFamilyFee.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFamilyFee.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFamilyFee.Height = 0.1666667!
        Me.lblFamilyFee.HyperLink = Nothing
        Me.lblFamilyFee.Left = 1.218!
        Me.lblFamilyFee.Name = "lblFamilyFee"
        Me.lblFamilyFee.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblFamilyFee.Tag = ""
        Me.lblFamilyFee.Text = "Family Fee:"
        Me.lblFamilyFee.Top = 0.042!
        Me.lblFamilyFee.Width = 0.625!
        '
        'lblHourly
        '
        Me.lblHourly.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHourly.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHourly.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHourly.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHourly.DataField = "FeeRateType"
        Me.lblHourly.Height = 0.1666667!
        Me.lblHourly.HyperLink = Nothing
        Me.lblHourly.Left = 0.583!
        Me.lblHourly.Name = "lblHourly"
        Me.lblHourly.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.lblHourly.Tag = ""
        Me.lblHourly.Text = "RateType"
        Me.lblHourly.Top = 0.042!
        Me.lblHourly.Width = 0.583!
        '
        'lblPTDaily
        '
        Me.lblPTDaily.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPTDaily.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPTDaily.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPTDaily.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPTDaily.Height = 0.15625!
        Me.lblPTDaily.HyperLink = Nothing
        Me.lblPTDaily.Left = 1.989834!
        Me.lblPTDaily.Name = "lblPTDaily"
        Me.lblPTDaily.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblPTDaily.Tag = ""
        Me.lblPTDaily.Text = "Part-time Daily:"
        Me.lblPTDaily.Top = 0.042!
        Me.lblPTDaily.Width = 0.78125!
        '
        'lblFTDaily
        '
        Me.lblFTDaily.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFTDaily.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFTDaily.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFTDaily.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFTDaily.Height = 0.1666667!
        Me.lblFTDaily.HyperLink = Nothing
        Me.lblFTDaily.Left = 3.594!
        Me.lblFTDaily.Name = "lblFTDaily"
        Me.lblFTDaily.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblFTDaily.Tag = ""
        Me.lblFTDaily.Text = "Full-time"
        Me.lblFTDaily.Top = 0.042!
        Me.lblFTDaily.Width = 0.5!
        '
        'rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection
        '
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.CloseBorder = False
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Height = 0.3419999!
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Left = 0.005000114!
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Name = "rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection"
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Report = Nothing
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.ReportName = "FamilyNOAReport_ZENROVEX_FamilyFeeProjection"
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Top = 0.2831667!
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Width = 8.0!
        '
        'GroupFooter4
        '
        Me.GroupFooter4.Height = 0.0!
        Me.GroupFooter4.Name = "GroupFooter4"
        '
        'GroupHeader5
        '
        Me.GroupHeader5.BackColor = System.Drawing.Color.White
        Me.GroupHeader5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label380, Me.Label379, Me.Label230, Me.Label243, Me.Label254, Me.Label339, Me.Label341, Me.Label343, Me.Label345, Me.Label347, Me.Label352, Me.Label356, Me.Label358, Me.Label360, Me.Label362, Me.Label364, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.CheckBox9, Me.CheckBox10, Me.CheckBox11})
        Me.GroupHeader5.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader5.Height = 1.7083!
        Me.GroupHeader5.KeepTogether = True
        Me.GroupHeader5.Name = "GroupHeader5"
        '
        'Label380
        '
        Me.Label380.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label380.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label380.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label380.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label380.Height = 1.708333!
        Me.Label380.HyperLink = Nothing
        Me.Label380.Left = 3.927!
        Me.Label380.Name = "Label380"
        Me.Label380.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label380.Tag = ""
        Me.Label380.Text = "  "
        Me.Label380.Top = 0.0003333315!
        Me.Label380.Width = 4.083333!
        '
        'Label379
        '
        Me.Label379.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label379.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label379.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label379.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label379.Height = 1.708333!
        Me.Label379.HyperLink = Nothing
        Me.Label379.Left = 0.01033333!
        Me.Label379.Name = "Label379"
        Me.Label379.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label379.Tag = ""
        Me.Label379.Text = "  "
        Me.Label379.Top = 0.0003333315!
        Me.Label379.Width = 3.916667!
        '
        'Label230
        '
        Me.Label230.Height = 0.2083333!
        Me.Label230.HyperLink = Nothing
        Me.Label230.Left = 0.052!
        Me.Label230.Name = "Label230"
        Me.Label230.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label230.Tag = ""
        Me.Label230.Text = "5. Basis for Family Eligibility for Services"
        Me.Label230.Top = 0.042!
        Me.Label230.Width = 3.166667!
        '
        'Label243
        '
        Me.Label243.Height = 0.1875!
        Me.Label243.HyperLink = Nothing
        Me.Label243.Left = 4.052001!
        Me.Label243.Name = "Label243"
        Me.Label243.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label243.Tag = ""
        Me.Label243.Text = "6. Basis for Family Need for Services"
        Me.Label243.Top = 0.042!
        Me.Label243.Width = 3.083333!
        '
        'Label254
        '
        Me.Label254.Height = 0.1666667!
        Me.Label254.HyperLink = Nothing
        Me.Label254.Left = 4.177001!
        Me.Label254.Name = "Label254"
        Me.Label254.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-align" &
    ": left"
        Me.Label254.Tag = ""
        Me.Label254.Text = "(This section does not apply to State Preschool Programs [GPRE])"
        Me.Label254.Top = 0.2295!
        Me.Label254.Width = 3.583333!
        '
        'Label339
        '
        Me.Label339.Height = 0.1666667!
        Me.Label339.HyperLink = Nothing
        Me.Label339.Left = 0.302!
        Me.Label339.Name = "Label339"
        Me.Label339.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label339.Tag = ""
        Me.Label339.Text = "Recipient of Child Protective Services"
        Me.Label339.Top = 0.2503333!
        Me.Label339.Width = 3.25!
        '
        'Label341
        '
        Me.Label341.Height = 0.1666667!
        Me.Label341.HyperLink = Nothing
        Me.Label341.Left = 0.302!
        Me.Label341.Name = "Label341"
        Me.Label341.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label341.Tag = ""
        Me.Label341.Text = "Current Aid Recipient"
        Me.Label341.Top = 0.44825!
        Me.Label341.Width = 3.25!
        '
        'Label343
        '
        Me.Label343.Height = 0.3125!
        Me.Label343.HyperLink = Nothing
        Me.Label343.Left = 0.302!
        Me.Label343.Name = "Label343"
        Me.Label343.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label343.Tag = ""
        Me.Label343.Text = "Child(ren) Identified as At Risk of Being Abused," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Neglected, or Exploited"
        Me.Label343.Top = 0.6461666!
        Me.Label343.Width = 3.25!
        '
        'Label345
        '
        Me.Label345.Height = 0.3333333!
        Me.Label345.HyperLink = Nothing
        Me.Label345.Left = 0.302!
        Me.Label345.Name = "Label345"
        Me.Label345.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label345.Tag = ""
        Me.Label345.Text = "Income Eligible (Reference Family Fee Schedule or Income" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ceiling for Admission to State Preschool Programs)"
        Me.Label345.Top = 0.9795!
        Me.Label345.Width = 3.25!
        '
        'Label347
        '
        Me.Label347.Height = 0.1666667!
        Me.Label347.HyperLink = Nothing
        Me.Label347.Left = 0.302!
        Me.Label347.Name = "Label347"
        Me.Label347.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label347.Tag = ""
        Me.Label347.Text = "Homeless"
        Me.Label347.Top = 1.333666!
        Me.Label347.Width = 3.260417!
        '
        'Label352
        '
        Me.Label352.Height = 0.1666667!
        Me.Label352.HyperLink = Nothing
        Me.Label352.Left = 4.302001!
        Me.Label352.Name = "Label352"
        Me.Label352.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label352.Tag = ""
        Me.Label352.Text = "Recipient of Child Protective Services"
        Me.Label352.Top = 0.417!
        Me.Label352.Width = 2.90625!
        '
        'Label356
        '
        Me.Label356.Height = 0.3333333!
        Me.Label356.HyperLink = Nothing
        Me.Label356.Left = 4.302001!
        Me.Label356.Name = "Label356"
        Me.Label356.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label356.Tag = ""
        Me.Label356.Text = "Child(ren) Identified as At Risk of Being Abused," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Neglected, or Exploited"
        Me.Label356.Top = 0.6045!
        Me.Label356.Width = 2.916667!
        '
        'Label358
        '
        Me.Label358.Height = 0.1666667!
        Me.Label358.HyperLink = Nothing
        Me.Label358.Left = 4.302001!
        Me.Label358.Name = "Label358"
        Me.Label358.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label358.Tag = ""
        Me.Label358.Text = "Seeking Permanent Housing"
        Me.Label358.Top = 0.94825!
        Me.Label358.Width = 2.916667!
        '
        'Label360
        '
        Me.Label360.Height = 0.1666667!
        Me.Label360.HyperLink = Nothing
        Me.Label360.Left = 4.302001!
        Me.Label360.Name = "Label360"
        Me.Label360.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label360.Tag = ""
        Me.Label360.Text = "Engaged in Vocational Training/Education"
        Me.Label360.Top = 1.13575!
        Me.Label360.Width = 2.916667!
        '
        'Label362
        '
        Me.Label362.Height = 0.1666667!
        Me.Label362.HyperLink = Nothing
        Me.Label362.Left = 4.302001!
        Me.Label362.Name = "Label362"
        Me.Label362.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label362.Tag = ""
        Me.Label362.Text = "Employed or Seeking Employment"
        Me.Label362.Top = 1.32325!
        Me.Label362.Width = 2.916667!
        '
        'Label364
        '
        Me.Label364.Height = 0.1666667!
        Me.Label364.HyperLink = Nothing
        Me.Label364.Left = 4.302001!
        Me.Label364.Name = "Label364"
        Me.Label364.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label364.Tag = ""
        Me.Label364.Text = "Incapacitated Parent(s)"
        Me.Label364.Top = 1.51075!
        Me.Label364.Width = 2.916667!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "EligibleCPS"
        Me.CheckBox1.Height = 0.1667!
        Me.CheckBox1.Left = 0.1249333!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.Top = 0.2711333!
        Me.CheckBox1.Width = 0.1806!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "EligibleCurrentAid"
        Me.CheckBox2.Height = 0.1667!
        Me.CheckBox2.Left = 0.1249333!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.Top = 0.4586333!
        Me.CheckBox2.Width = 0.1806!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "EligibleRisk"
        Me.CheckBox3.Height = 0.1667!
        Me.CheckBox3.Left = 0.1249333!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.Top = 0.6566333!
        Me.CheckBox3.Width = 0.1806!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "EligibleIncome"
        Me.CheckBox4.Height = 0.1667!
        Me.CheckBox4.Left = 0.1249333!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox4.Top = 1.000333!
        Me.CheckBox4.Width = 0.1806!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "EligibleHomeless"
        Me.CheckBox5.Height = 0.1667!
        Me.CheckBox5.Left = 0.1249333!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = "CheckBox5"
        Me.CheckBox5.Top = 1.344133!
        Me.CheckBox5.Width = 0.1806!
        '
        'CheckBox6
        '
        Me.CheckBox6.DataField = "NeedCPS"
        Me.CheckBox6.Height = 0.1667!
        Me.CheckBox6.Left = 4.114533!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = "CheckBox6"
        Me.CheckBox6.Top = 0.4378333!
        Me.CheckBox6.Width = 0.1806!
        '
        'CheckBox7
        '
        Me.CheckBox7.DataField = "NeedRisk"
        Me.CheckBox7.Height = 0.1667!
        Me.CheckBox7.Left = 4.114533!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = "CheckBox7"
        Me.CheckBox7.Top = 0.6357333!
        Me.CheckBox7.Width = 0.1806!
        '
        'CheckBox8
        '
        Me.CheckBox8.DataField = "NeedHousing"
        Me.CheckBox8.Height = 0.1667!
        Me.CheckBox8.Left = 4.114533!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = "CheckBox8"
        Me.CheckBox8.Top = 0.9691333!
        Me.CheckBox8.Width = 0.1806!
        '
        'CheckBox9
        '
        Me.CheckBox9.DataField = "NeedTraining"
        Me.CheckBox9.Height = 0.1667!
        Me.CheckBox9.Left = 4.114533!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = "CheckBox9"
        Me.CheckBox9.Top = 1.156633!
        Me.CheckBox9.Width = 0.1806!
        '
        'CheckBox10
        '
        Me.CheckBox10.DataField = "NeedEmployment"
        Me.CheckBox10.Height = 0.1667!
        Me.CheckBox10.Left = 4.114533!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = "CheckBox10"
        Me.CheckBox10.Top = 1.344133!
        Me.CheckBox10.Width = 0.1806!
        '
        'CheckBox11
        '
        Me.CheckBox11.DataField = "NeedIncapacitated"
        Me.CheckBox11.Height = 0.1667!
        Me.CheckBox11.Left = 4.114533!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Text = "CheckBox11"
        Me.CheckBox11.Top = 1.531633!
        Me.CheckBox11.Width = 0.1806!
        '
        'GroupFooter5
        '
        Me.GroupFooter5.Height = 0.0!
        Me.GroupFooter5.Name = "GroupFooter5"
        '
        'GroupHeader6
        '
        Me.GroupHeader6.BackColor = System.Drawing.Color.White
        Me.GroupHeader6.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtReason, Me.Label227, Me.Label228})
        Me.GroupHeader6.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader6.Height = 0.8190835!
        Me.GroupHeader6.KeepTogether = True
        Me.GroupHeader6.Name = "GroupHeader6"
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
        Me.txtReason.Height = 0.7920001!
        Me.txtReason.Left = 0.01!
        Me.txtReason.Name = "txtReason"
        Me.txtReason.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; vertical-align: top"
        Me.txtReason.Tag = "Source=NOAText"
        Me.txtReason.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "=""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """ & [NO" &
    "AText]"
        Me.txtReason.Top = 0.0!
        Me.txtReason.Width = 8.0!
        '
        'Label227
        '
        Me.Label227.Height = 0.2083333!
        Me.Label227.HyperLink = Nothing
        Me.Label227.Left = 0.05211712!
        Me.Label227.Name = "Label227"
        Me.Label227.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label227.Tag = ""
        Me.Label227.Text = "7. Reason for Action:"
        Me.Label227.Top = 0.0!
        Me.Label227.Width = 1.5!
        '
        'Label228
        '
        Me.Label228.Height = 0.1666667!
        Me.Label228.HyperLink = Nothing
        Me.Label228.Left = 1.5!
        Me.Label228.Name = "Label228"
        Me.Label228.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
    "left"
        Me.Label228.Tag = ""
        Me.Label228.Text = "State the specific reason(s) services were denied, changed or terminated."
        Me.Label228.Top = 0.0208!
        Me.Label228.Width = 4.25!
        '
        'GroupFooter6
        '
        Me.GroupFooter6.Height = 0.0!
        Me.GroupFooter6.Name = "GroupFooter6"
        '
        'GroupHeader7
        '
        Me.GroupHeader7.BackColor = System.Drawing.Color.White
        Me.GroupHeader7.CanGrow = False
        Me.GroupHeader7.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label264, Me.Label265, Me.Label266, Me.Line267, Me.Line268, Me.Line269, Me.txtAgencyName, Me.txtSpecialist, Me.Label274})
        Me.GroupHeader7.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader7.Height = 0.9583333!
        Me.GroupHeader7.KeepTogether = True
        Me.GroupHeader7.Name = "GroupHeader7"
        Me.GroupHeader7.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Label264
        '
        Me.Label264.Height = 0.2083333!
        Me.Label264.HyperLink = Nothing
        Me.Label264.Left = 0.04166667!
        Me.Label264.Name = "Label264"
        Me.Label264.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label264.Tag = ""
        Me.Label264.Text = "8. Agency Name"
        Me.Label264.Top = 0.04166667!
        Me.Label264.Width = 2.833333!
        '
        'Label265
        '
        Me.Label265.Height = 0.2083333!
        Me.Label265.HyperLink = Nothing
        Me.Label265.Left = 0.04166667!
        Me.Label265.Name = "Label265"
        Me.Label265.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label265.Tag = ""
        Me.Label265.Text = "9. Name/Title of Agency Representative"
        Me.Label265.Top = 0.2916667!
        Me.Label265.Width = 2.833333!
        '
        'Label266
        '
        Me.Label266.Height = 0.2083333!
        Me.Label266.HyperLink = Nothing
        Me.Label266.Left = 0.04166667!
        Me.Label266.Name = "Label266"
        Me.Label266.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label266.Tag = ""
        Me.Label266.Text = "10. Signature of Agency Representative"
        Me.Label266.Top = 0.5416667!
        Me.Label266.Width = 2.833333!
        '
        'Line267
        '
        Me.Line267.Height = 0.0!
        Me.Line267.Left = 2.916667!
        Me.Line267.LineWeight = 0.0!
        Me.Line267.Name = "Line267"
        Me.Line267.Tag = ""
        Me.Line267.Top = 0.2083333!
        Me.Line267.Width = 5.083333!
        Me.Line267.X1 = 2.916667!
        Me.Line267.X2 = 8.0!
        Me.Line267.Y1 = 0.2083333!
        Me.Line267.Y2 = 0.2083333!
        '
        'Line268
        '
        Me.Line268.Height = 0.0!
        Me.Line268.Left = 2.916667!
        Me.Line268.LineWeight = 0.0!
        Me.Line268.Name = "Line268"
        Me.Line268.Tag = ""
        Me.Line268.Top = 0.4583333!
        Me.Line268.Width = 5.083333!
        Me.Line268.X1 = 2.916667!
        Me.Line268.X2 = 8.0!
        Me.Line268.Y1 = 0.4583333!
        Me.Line268.Y2 = 0.4583333!
        '
        'Line269
        '
        Me.Line269.Height = 0.0!
        Me.Line269.Left = 2.916667!
        Me.Line269.LineWeight = 0.0!
        Me.Line269.Name = "Line269"
        Me.Line269.Tag = ""
        Me.Line269.Top = 0.7083333!
        Me.Line269.Width = 5.083333!
        Me.Line269.X1 = 2.916667!
        Me.Line269.X2 = 8.0!
        Me.Line269.Y1 = 0.7083333!
        Me.Line269.Y2 = 0.7083333!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.16!
        Me.txtAgencyName.Left = 2.958!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.042!
        Me.txtAgencyName.Width = 5.0!
        '
        'txtSpecialist
        '
        Me.txtSpecialist.DataField = "Specialist"
        Me.txtSpecialist.Height = 0.16!
        Me.txtSpecialist.Left = 2.958333!
        Me.txtSpecialist.Name = "txtSpecialist"
        Me.txtSpecialist.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-wrap-mode: nowrap"
        Me.txtSpecialist.Tag = ""
        Me.txtSpecialist.Text = "Specialist"
        Me.txtSpecialist.Top = 0.2916667!
        Me.txtSpecialist.Width = 5.0!
        '
        'Label274
        '
        Me.Label274.Height = 0.1666667!
        Me.Label274.HyperLink = Nothing
        Me.Label274.Left = 0.0!
        Me.Label274.Name = "Label274"
        Me.Label274.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-align" &
    ": center"
        Me.Label274.Tag = ""
        Me.Label274.Text = "The agency must complete the information on the reverse side before the Notice of" &
    " Action is issued."
        Me.Label274.Top = 0.7916667!
        Me.Label274.Width = 8.0!
        '
        'GroupFooter7
        '
        Me.GroupFooter7.Height = 0.0!
        Me.GroupFooter7.Name = "GroupFooter7"
        '
        'GroupHeader8
        '
        Me.GroupHeader8.BackColor = System.Drawing.Color.White
        Me.GroupHeader8.CanGrow = False
        Me.GroupHeader8.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label277, Me.Label278, Me.Label279})
        Me.GroupHeader8.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader8.Height = 0.9166667!
        Me.GroupHeader8.KeepTogether = True
        Me.GroupHeader8.Name = "GroupHeader8"
        '
        'Label277
        '
        Me.Label277.Height = 0.25!
        Me.Label277.HyperLink = Nothing
        Me.Label277.Left = 0.0!
        Me.Label277.Name = "Label277"
        Me.Label277.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: left"
        Me.Label277.Tag = ""
        Me.Label277.Text = "NOTICE OF ACTION"
        Me.Label277.Top = 0.0!
        Me.Label277.Width = 3.03125!
        '
        'Label278
        '
        Me.Label278.Height = 0.1666667!
        Me.Label278.HyperLink = Nothing
        Me.Label278.Left = 0.0!
        Me.Label278.Name = "Label278"
        Me.Label278.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label278.Tag = ""
        Me.Label278.Text = "CD-7617 (Rev. 6/14) (REVERSE)"
        Me.Label278.Top = 0.25!
        Me.Label278.Width = 2.583333!
        '
        'Label279
        '
        Me.Label279.Height = 0.4583333!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 0.0!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label279.Tag = ""
        Me.Label279.Text = resources.GetString("Label279.Text")
        Me.Label279.Top = 0.4583333!
        Me.Label279.Width = 8.0!
        '
        'GroupFooter8
        '
        Me.GroupFooter8.Height = 0.0!
        Me.GroupFooter8.Name = "GroupFooter8"
        '
        'GroupHeader9
        '
        Me.GroupHeader9.BackColor = System.Drawing.Color.White
        Me.GroupHeader9.CanGrow = False
        Me.GroupHeader9.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label393, Me.Label392, Me.Label280, Me.Label281, Me.Label283, Me.Label285, Me.Label287, Me.Label288, Me.Label289, Me.Line293, Me.Label294, Me.Label295, Me.Label297, Me.Box298, Me.Label300, Me.Label301, Me.Label303, Me.Label305, Me.Label306, Me.Label307, Me.Label308, Me.Label309, Me.Text315, Me.Text317, Me.Text318, Me.Text320, Me.Label321, Me.Label323, Me.Label325, Me.Label327, Me.Text332, Me.Label334, Me.Label365, Me.Line310, Me.Line311, Me.Line312, Me.Line313, Me.Line314, Me.Label383, Me.Label384, Me.Label385, Me.Label386, Me.Label387, Me.Label388, Me.Label389, Me.Label390, Me.Label391, Me.txtFamilySpecialist, Me.Label322, Me.Label324, Me.Label326, Me.Label63, Me.Label328})
        Me.GroupHeader9.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader9.Height = 8.916667!
        Me.GroupHeader9.KeepTogether = True
        Me.GroupHeader9.Name = "GroupHeader9"
        '
        'Label393
        '
        Me.Label393.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label393.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label393.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label393.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label393.Height = 1.291667!
        Me.Label393.HyperLink = Nothing
        Me.Label393.Left = 0.5416667!
        Me.Label393.Name = "Label393"
        Me.Label393.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label393.Tag = ""
        Me.Label393.Text = "  "
        Me.Label393.Top = 4.916667!
        Me.Label393.Width = 7.458333!
        '
        'Label392
        '
        Me.Label392.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label392.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label392.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label392.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label392.Height = 0.1666667!
        Me.Label392.HyperLink = Nothing
        Me.Label392.Left = 0.5416667!
        Me.Label392.Name = "Label392"
        Me.Label392.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label392.Tag = ""
        Me.Label392.Text = "  "
        Me.Label392.Top = 4.75!
        Me.Label392.Width = 7.458333!
        '
        'Label280
        '
        Me.Label280.Height = 0.2083333!
        Me.Label280.HyperLink = Nothing
        Me.Label280.Left = 0.0!
        Me.Label280.Name = "Label280"
        Me.Label280.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label280.Tag = ""
        Me.Label280.Text = "Step 1:"
        Me.Label280.Top = 0.04166667!
        Me.Label280.Width = 0.5!
        '
        'Label281
        '
        Me.Label281.Height = 0.1666667!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 0.5416667!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label281.Tag = ""
        Me.Label281.Text = "Complete the following appeal information to request a Local Hearing:"
        Me.Label281.Top = 0.0625!
        Me.Label281.Width = 4.333333!
        '
        'Label283
        '
        Me.Label283.Height = 0.1666667!
        Me.Label283.HyperLink = Nothing
        Me.Label283.Left = 0.04166667!
        Me.Label283.Name = "Label283"
        Me.Label283.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label283.Tag = ""
        Me.Label283.Text = "Name of Parent/Caretaker"
        Me.Label283.Top = 0.25!
        Me.Label283.Width = 1.375!
        '
        'Label285
        '
        Me.Label285.Height = 0.1666667!
        Me.Label285.HyperLink = Nothing
        Me.Label285.Left = 0.04166667!
        Me.Label285.Name = "Label285"
        Me.Label285.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label285.Tag = ""
        Me.Label285.Text = "Address"
        Me.Label285.Top = 0.5833333!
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
        Me.Label287.Text = "Telephone No."
        Me.Label287.Top = 0.25!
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
        Me.Label288.Text = "City"
        Me.Label288.Top = 0.5833333!
        Me.Label288.Width = 0.5833333!
        '
        'Label289
        '
        Me.Label289.Height = 0.1666667!
        Me.Label289.HyperLink = Nothing
        Me.Label289.Left = 6.416667!
        Me.Label289.Name = "Label289"
        Me.Label289.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label289.Tag = ""
        Me.Label289.Text = "Zip"
        Me.Label289.Top = 0.5833333!
        Me.Label289.Width = 0.5833333!
        '
        'Line293
        '
        Me.Line293.Height = 0.0!
        Me.Line293.Left = 0.0!
        Me.Line293.LineWeight = 0.0!
        Me.Line293.Name = "Line293"
        Me.Line293.Tag = ""
        Me.Line293.Top = 4.0!
        Me.Line293.Width = 8.0!
        Me.Line293.X1 = 0.0!
        Me.Line293.X2 = 8.0!
        Me.Line293.Y1 = 4.0!
        Me.Line293.Y2 = 4.0!
        '
        'Label294
        '
        Me.Label294.Height = 0.1666667!
        Me.Label294.HyperLink = Nothing
        Me.Label294.Left = 2.375!
        Me.Label294.Name = "Label294"
        Me.Label294.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label294.Tag = ""
        Me.Label294.Text = "Signature of Person Requesting a Local Hearing"
        Me.Label294.Top = 4.0!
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
        Me.Label295.Text = "Date"
        Me.Label295.Top = 4.0!
        Me.Label295.Width = 0.5833333!
        '
        'Label297
        '
        Me.Label297.Height = 0.3333333!
        Me.Label297.HyperLink = Nothing
        Me.Label297.Left = 0.04166667!
        Me.Label297.Name = "Label297"
        Me.Label297.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label297.Tag = ""
        Me.Label297.Text = "Check Box if an Interpreter is Needed at" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the Local Hearing:"
        Me.Label297.Top = 4.0!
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
        Me.Box298.Top = 4.25!
        Me.Box298.Width = 0.1666667!
        '
        'Label300
        '
        Me.Label300.Height = 0.2083333!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 0.0!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label300.Tag = ""
        Me.Label300.Text = "Step 2:"
        Me.Label300.Top = 4.541667!
        Me.Label300.Width = 0.5!
        '
        'Label301
        '
        Me.Label301.Height = 0.1666667!
        Me.Label301.HyperLink = Nothing
        Me.Label301.Left = 0.5416667!
        Me.Label301.Name = "Label301"
        Me.Label301.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label301.Tag = ""
        Me.Label301.Text = "Mail or deliver your local hearing request within 14 days of receipt of this noti" &
    "ce to:"
        Me.Label301.Top = 4.5625!
        Me.Label301.Width = 4.333333!
        '
        'Label303
        '
        Me.Label303.Height = 0.1666667!
        Me.Label303.HyperLink = Nothing
        Me.Label303.Left = 0.5416667!
        Me.Label303.Name = "Label303"
        Me.Label303.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; text-decoration" &
    ": underline"
        Me.Label303.Tag = ""
        Me.Label303.Text = "This section must be completed by the agency before the notice is served"
        Me.Label303.Top = 4.75!
        Me.Label303.Width = 7.458333!
        '
        'Label305
        '
        Me.Label305.Height = 0.2083333!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 0.5833333!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left"
        Me.Label305.Tag = ""
        Me.Label305.Text = "A. Agency Name"
        Me.Label305.Top = 4.958333!
        Me.Label305.Width = 2.020833!
        '
        'Label306
        '
        Me.Label306.Height = 0.2083333!
        Me.Label306.HyperLink = Nothing
        Me.Label306.Left = 0.5833333!
        Me.Label306.Name = "Label306"
        Me.Label306.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left"
        Me.Label306.Tag = ""
        Me.Label306.Text = "B. Agency Address"
        Me.Label306.Top = 5.208333!
        Me.Label306.Width = 2.020833!
        '
        'Label307
        '
        Me.Label307.Height = 0.2083333!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 0.5833333!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left"
        Me.Label307.Tag = ""
        Me.Label307.Text = "C. City/State/Zip"
        Me.Label307.Top = 5.458333!
        Me.Label307.Width = 2.020833!
        '
        'Label308
        '
        Me.Label308.Height = 0.2083333!
        Me.Label308.HyperLink = Nothing
        Me.Label308.Left = 0.5833333!
        Me.Label308.Name = "Label308"
        Me.Label308.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left"
        Me.Label308.Tag = ""
        Me.Label308.Text = "D. Name of Agency Contact"
        Me.Label308.Top = 5.708333!
        Me.Label308.Width = 2.020833!
        '
        'Label309
        '
        Me.Label309.Height = 0.2083333!
        Me.Label309.HyperLink = Nothing
        Me.Label309.Left = 0.5833333!
        Me.Label309.Name = "Label309"
        Me.Label309.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left"
        Me.Label309.Tag = ""
        Me.Label309.Text = "E. Agency Telephone No."
        Me.Label309.Top = 5.958333!
        Me.Label309.Width = 2.020833!
        '
        'Text315
        '
        Me.Text315.DataField = "AgencyName"
        Me.Text315.Height = 0.1666667!
        Me.Text315.Left = 2.625!
        Me.Text315.Name = "Text315"
        Me.Text315.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text315.Tag = ""
        Me.Text315.Text = "AgencyName"
        Me.Text315.Top = 4.958333!
        Me.Text315.Width = 5.333333!
        '
        'Text317
        '
        Me.Text317.DataField = "AgencyStreetAddress"
        Me.Text317.Height = 0.1666667!
        Me.Text317.Left = 2.625!
        Me.Text317.Name = "Text317"
        Me.Text317.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text317.Tag = ""
        Me.Text317.Text = "AgencyStreetAddress"
        Me.Text317.Top = 5.208333!
        Me.Text317.Width = 5.333333!
        '
        'Text318
        '
        Me.Text318.DataField = "AgencyCityState"
        Me.Text318.Height = 0.1666667!
        Me.Text318.Left = 2.625!
        Me.Text318.Name = "Text318"
        Me.Text318.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text318.Tag = ""
        Me.Text318.Text = "=[AgencyCityState] & "" "" & FormatField([AgencyZip],""ZipCode"")"
        Me.Text318.Top = 5.458333!
        Me.Text318.Width = 5.333333!
        '
        'Text320
        '
        Me.Text320.DataField = "SpecialistPhone"
        Me.Text320.Height = 0.1666667!
        Me.Text320.Left = 2.625!
        Me.Text320.Name = "Text320"
        Me.Text320.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text320.Tag = ""
        Me.Text320.Text = "=FormatField([SpecialistPhone],""PhoneNumber"")"
        Me.Text320.Top = 5.958333!
        Me.Text320.Width = 1.541667!
        '
        'Label321
        '
        Me.Label321.Height = 0.2083333!
        Me.Label321.HyperLink = Nothing
        Me.Label321.Left = 0.0!
        Me.Label321.Name = "Label321"
        Me.Label321.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label321.Tag = ""
        Me.Label321.Text = "Step 3:"
        Me.Label321.Top = 6.229167!
        Me.Label321.Width = 0.5!
        '
        'Label323
        '
        Me.Label323.Height = 0.2083333!
        Me.Label323.HyperLink = Nothing
        Me.Label323.Left = 0.0!
        Me.Label323.Name = "Label323"
        Me.Label323.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label323.Tag = ""
        Me.Label323.Text = "Step 4:"
        Me.Label323.Top = 6.760417!
        Me.Label323.Width = 0.5!
        '
        'Label325
        '
        Me.Label325.Height = 0.2083333!
        Me.Label325.HyperLink = Nothing
        Me.Label325.Left = 0.0!
        Me.Label325.Name = "Label325"
        Me.Label325.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label325.Tag = ""
        Me.Label325.Text = "Step 5:"
        Me.Label325.Top = 7.0!
        Me.Label325.Width = 0.5!
        '
        'Label327
        '
        Me.Label327.Height = 0.2083333!
        Me.Label327.HyperLink = Nothing
        Me.Label327.Left = 0.0!
        Me.Label327.Name = "Label327"
        Me.Label327.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label327.Tag = ""
        Me.Label327.Text = "Step 6:"
        Me.Label327.Top = 8.583333!
        Me.Label327.Width = 0.5!
        '
        'Text332
        '
        Me.Text332.DataField = "SpecialistExtension"
        Me.Text332.Height = 0.1666667!
        Me.Text332.Left = 4.375!
        Me.Text332.Name = "Text332"
        Me.Text332.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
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
        Me.Label334.Left = 4.166667!
        Me.Label334.Name = "Label334"
        Me.Label334.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label334.Tag = ""
        Me.Label334.Text = "ex."
        Me.Label334.Top = 5.958333!
        Me.Label334.Width = 0.2083333!
        '
        'Label365
        '
        Me.Label365.Height = 0.1666667!
        Me.Label365.HyperLink = Nothing
        Me.Label365.Left = 0.04166667!
        Me.Label365.Name = "Label365"
        Me.Label365.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label365.Tag = ""
        Me.Label365.Text = "In this section, please explain why you disagree with the agency's action"
        Me.Label365.Top = 0.9166667!
        Me.Label365.Width = 4.416667!
        '
        'Line310
        '
        Me.Line310.Height = 0.0!
        Me.Line310.Left = 2.583333!
        Me.Line310.LineWeight = 0.0!
        Me.Line310.Name = "Line310"
        Me.Line310.Tag = ""
        Me.Line310.Top = 5.125!
        Me.Line310.Width = 5.416667!
        Me.Line310.X1 = 2.583333!
        Me.Line310.X2 = 8.0!
        Me.Line310.Y1 = 5.125!
        Me.Line310.Y2 = 5.125!
        '
        'Line311
        '
        Me.Line311.Height = 0.0!
        Me.Line311.Left = 2.583333!
        Me.Line311.LineWeight = 0.0!
        Me.Line311.Name = "Line311"
        Me.Line311.Tag = ""
        Me.Line311.Top = 5.375!
        Me.Line311.Width = 5.416667!
        Me.Line311.X1 = 2.583333!
        Me.Line311.X2 = 8.0!
        Me.Line311.Y1 = 5.375!
        Me.Line311.Y2 = 5.375!
        '
        'Line312
        '
        Me.Line312.Height = 0.0!
        Me.Line312.Left = 2.583333!
        Me.Line312.LineWeight = 0.0!
        Me.Line312.Name = "Line312"
        Me.Line312.Tag = ""
        Me.Line312.Top = 5.625!
        Me.Line312.Width = 5.416667!
        Me.Line312.X1 = 2.583333!
        Me.Line312.X2 = 8.0!
        Me.Line312.Y1 = 5.625!
        Me.Line312.Y2 = 5.625!
        '
        'Line313
        '
        Me.Line313.Height = 0.0!
        Me.Line313.Left = 2.583333!
        Me.Line313.LineWeight = 0.0!
        Me.Line313.Name = "Line313"
        Me.Line313.Tag = ""
        Me.Line313.Top = 5.885417!
        Me.Line313.Width = 5.416667!
        Me.Line313.X1 = 2.583333!
        Me.Line313.X2 = 8.0!
        Me.Line313.Y1 = 5.885417!
        Me.Line313.Y2 = 5.885417!
        '
        'Line314
        '
        Me.Line314.Height = 0.0!
        Me.Line314.Left = 2.583333!
        Me.Line314.LineWeight = 0.0!
        Me.Line314.Name = "Line314"
        Me.Line314.Tag = ""
        Me.Line314.Top = 6.125!
        Me.Line314.Width = 5.416667!
        Me.Line314.X1 = 2.583333!
        Me.Line314.X2 = 8.0!
        Me.Line314.Y1 = 6.125!
        Me.Line314.Y2 = 6.125!
        '
        'Label383
        '
        Me.Label383.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Height = 0.3333333!
        Me.Label383.HyperLink = Nothing
        Me.Label383.Left = 0.0!
        Me.Label383.Name = "Label383"
        Me.Label383.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label383.Tag = ""
        Me.Label383.Text = "  "
        Me.Label383.Top = 0.25!
        Me.Label383.Width = 4.958333!
        '
        'Label384
        '
        Me.Label384.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Height = 0.3333333!
        Me.Label384.HyperLink = Nothing
        Me.Label384.Left = 0.0!
        Me.Label384.Name = "Label384"
        Me.Label384.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label384.Tag = ""
        Me.Label384.Text = "  "
        Me.Label384.Top = 0.5833333!
        Me.Label384.Width = 4.208333!
        '
        'Label385
        '
        Me.Label385.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Height = 0.3333333!
        Me.Label385.HyperLink = Nothing
        Me.Label385.Left = 4.208333!
        Me.Label385.Name = "Label385"
        Me.Label385.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label385.Tag = ""
        Me.Label385.Text = "  "
        Me.Label385.Top = 0.5833333!
        Me.Label385.Width = 2.166667!
        '
        'Label386
        '
        Me.Label386.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Height = 0.3333333!
        Me.Label386.HyperLink = Nothing
        Me.Label386.Left = 6.375!
        Me.Label386.Name = "Label386"
        Me.Label386.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label386.Tag = ""
        Me.Label386.Text = "  "
        Me.Label386.Top = 0.5833333!
        Me.Label386.Width = 1.625!
        '
        'Label387
        '
        Me.Label387.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Height = 0.3333333!
        Me.Label387.HyperLink = Nothing
        Me.Label387.Left = 4.958333!
        Me.Label387.Name = "Label387"
        Me.Label387.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label387.Tag = ""
        Me.Label387.Text = "  "
        Me.Label387.Top = 0.25!
        Me.Label387.Width = 3.041667!
        '
        'Label388
        '
        Me.Label388.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Height = 3.083333!
        Me.Label388.HyperLink = Nothing
        Me.Label388.Left = 0.0!
        Me.Label388.Name = "Label388"
        Me.Label388.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label388.Tag = ""
        Me.Label388.Text = "  "
        Me.Label388.Top = 0.9166667!
        Me.Label388.Width = 8.0!
        '
        'Label389
        '
        Me.Label389.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Height = 0.5416667!
        Me.Label389.HyperLink = Nothing
        Me.Label389.Left = 0.0!
        Me.Label389.Name = "Label389"
        Me.Label389.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label389.Tag = ""
        Me.Label389.Text = "  "
        Me.Label389.Top = 4.0!
        Me.Label389.Width = 2.333333!
        '
        'Label390
        '
        Me.Label390.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Height = 0.5416667!
        Me.Label390.HyperLink = Nothing
        Me.Label390.Left = 2.333333!
        Me.Label390.Name = "Label390"
        Me.Label390.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label390.Tag = ""
        Me.Label390.Text = "  "
        Me.Label390.Top = 4.0!
        Me.Label390.Width = 4.041667!
        '
        'Label391
        '
        Me.Label391.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label391.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label391.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label391.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label391.Height = 0.5416667!
        Me.Label391.HyperLink = Nothing
        Me.Label391.Left = 6.375!
        Me.Label391.Name = "Label391"
        Me.Label391.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label391.Tag = ""
        Me.Label391.Text = "  "
        Me.Label391.Top = 4.0!
        Me.Label391.Width = 1.625!
        '
        'txtFamilySpecialist
        '
        Me.txtFamilySpecialist.DataField = "Specialist"
        Me.txtFamilySpecialist.Height = 0.1666667!
        Me.txtFamilySpecialist.Left = 2.625!
        Me.txtFamilySpecialist.Name = "txtFamilySpecialist"
        Me.txtFamilySpecialist.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtFamilySpecialist.Tag = ""
        Me.txtFamilySpecialist.Text = "Specialist"
        Me.txtFamilySpecialist.Top = 5.708333!
        Me.txtFamilySpecialist.Width = 5.333333!
        '
        'Label322
        '
        Me.Label322.Height = 0.4791667!
        Me.Label322.HyperLink = Nothing
        Me.Label322.Left = 0.5416667!
        Me.Label322.Name = "Label322"
        Me.Label322.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label322.Tag = ""
        Me.Label322.Text = resources.GetString("Label322.Text")
        Me.Label322.Top = 6.25!
        Me.Label322.Width = 7.416667!
        '
        'Label324
        '
        Me.Label324.Height = 0.1666667!
        Me.Label324.HyperLink = Nothing
        Me.Label324.Left = 0.5416667!
        Me.Label324.Name = "Label324"
        Me.Label324.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label324.Tag = ""
        Me.Label324.Text = "Within ten (10) calendar days following the hearing, the agency shall mail or deli" &
    "ver to you a written decision."
        Me.Label324.Top = 6.78125!
        Me.Label324.Width = 7.416667!
        '
        'Label326
        '
        Me.Label326.Height = 0.6041667!
        Me.Label326.HyperLink = Nothing
        Me.Label326.Left = 0.5416667!
        Me.Label326.Name = "Label326"
        Me.Label326.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label326.Tag = ""
        Me.Label326.Text = resources.GetString("Label326.Text")
        Me.Label326.Top = 7.020833!
        Me.Label326.Width = 7.416667!
        '
        'Label63
        '
        Me.Label63.Height = 0.90625!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 0.5420001!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label63.Tag = ""
        Me.Label63.Text = "California Department of Education" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Early Education and Support Divis" &
    "ion" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1430 N Street, Suite 3410" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Norrodex, CA 95814" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Attn: Appeals Coordinator" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Phone:" &
    " 916-322-6233"
        Me.Label63.Top = 7.677001!
        Me.Label63.Width = 7.426001!
        '
        'Label328
        '
        Me.Label328.Height = 0.3125!
        Me.Label328.HyperLink = Nothing
        Me.Label328.Left = 0.5416667!
        Me.Label328.Name = "Label328"
        Me.Label328.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label328.Tag = ""
        Me.Label328.Text = resources.GetString("Label328.Text")
        Me.Label328.Top = 8.604167!
        Me.Label328.Width = 7.416667!
        '
        'GroupFooter9
        '
        Me.GroupFooter9.Height = 0.0!
        Me.GroupFooter9.Name = "GroupFooter9"
        '
        'OleDBDataSource1
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_TALREVAN]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.24!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.01!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.GroupHeader4)
        Me.Sections.Add(Me.GroupHeader5)
        Me.Sections.Add(Me.GroupHeader6)
        Me.Sections.Add(Me.GroupHeader7)
        Me.Sections.Add(Me.GroupHeader8)
        Me.Sections.Add(Me.GroupHeader9)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter9)
        Me.Sections.Add(Me.GroupFooter8)
        Me.Sections.Add(Me.GroupFooter7)
        Me.Sections.Add(Me.GroupFooter6)
        Me.Sections.Add(Me.GroupFooter5)
        Me.Sections.Add(Me.GroupFooter4)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" &
            ": 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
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
        CType(Me.txtEffectiveDateServiceAgreement, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label409, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label428, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label412, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label413, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOther, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID_FeeHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDate_FeeHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label378, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPScDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPVacDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamilyFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHourly, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPTDaily, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFTDaily, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label380, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label379, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReason, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label228, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label265, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label266, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label274, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label277, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label278, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label393, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label392, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Text315, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text317, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text318, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text320, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label321, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label323, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label325, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text332, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label334, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label384, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label385, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label386, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label387, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label388, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label389, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label390, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label391, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilySpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label322, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label324, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label328, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class

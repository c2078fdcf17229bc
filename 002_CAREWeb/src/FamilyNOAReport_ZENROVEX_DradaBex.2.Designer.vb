Partial Class FamilyNOAReport_ZENROVEX_DradaBex
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_DradaBex))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line211 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line212 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.rptProviderNOA_MIRATIX_Provider = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCity = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtMailedRegular = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGiven = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtApproval = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDenial = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChange = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTerm = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMailedCertified = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label136 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label150 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label213 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label219 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label221 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line222 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line223 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line224 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line225 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line226 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line227 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line228 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line229 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyAddressF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyCityF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label233 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label235 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label236 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNoticeDistribution = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDistributionDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label239 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgency = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyStreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line243 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label244 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label245 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyExtension = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtExtension = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDetermination = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRecertification = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeOfAction = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNoDetailProvider = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line303 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line305 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.SubFamilyNOA_Provider = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.rptFamilyNOA_MIRATIX_Eligibility = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.txtFamilyID_FeeHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEffectiveDate_FeeHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRecertDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box166 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label167 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box178 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label180 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label181 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtReviewDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box253 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label259 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box260 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtNeedEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEligibilityEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box179 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.rptFamilyNOA_MIRATIX_Need = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SubNOAChildrenScheduleSpanish = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Label118 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box116 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line133 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label261 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNoDetailChildren = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line315 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line316 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.SubNOAChildrenSchedule = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label121 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtReason = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label262 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label263 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label264 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label265 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label267 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box268 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label270 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label272 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label274 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label276 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label278 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label280 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.GroupFooter4 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label277 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label279 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader6 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label293 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label281 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box282 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label283 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line284 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label285 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line286 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label287 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label288 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label289 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line290 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line291 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line292 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line293 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label294 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label295 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line296 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label297 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box298 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line299 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label300 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label301 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box302 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label303 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line304 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label305 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label306 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label307 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label308 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label309 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyStreetAddressPage2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyCityStateZipPage2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyContact = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhonePage2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyExtensionPage2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label334 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label365 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line310 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line311 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line312 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line313 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line314 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label321 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label323 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label325 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label327 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label322 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label324 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label326 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label328 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter6 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader7 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Box42 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box171 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box172 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box176 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box177 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label186 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label187 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtOtherText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOtherEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFTFee = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label200 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box170 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box175 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.lblFamilyFee = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPTFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFTFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOtherChildCareReceipts = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line256 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line257 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblPTFee = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamFeesEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter7 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader8 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter8 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStreetAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMailedRegular, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGiven, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtApproval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDenial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTerm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMailedCertified, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyAddressF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyCityF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label235, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label236, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoticeDistribution, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDistributionDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label239, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyStreetAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label244, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyExtension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExtension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDetermination, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRecertification, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTypeOfAction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoDetailProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID_FeeHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEffectiveDate_FeeHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRecertDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReviewDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label259, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNeedEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEligibilityEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label261, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoDetailChildren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReason, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label262, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label263, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label265, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label267, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label270, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label272, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label274, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label276, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label278, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label280, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label277, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label293, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyStreetAddressPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCityStateZipPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhonePage2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyExtensionPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label334, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label321, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label323, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label325, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label322, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label324, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label328, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHoursText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHoursEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFTFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamilyFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPTFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFTFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherChildCareReceipts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPTFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamFeesEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Height = 0.0!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label4, Me.Line211, Me.Line212})
        Me.ReportHeader.Height = 0.3020833!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label4
        '
        Me.Label4.Height = 0.2916667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "NOTICE OF ACTION"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 3.03125!
        '
        'Line211
        '
        Me.Line211.Height = 0.0!
        Me.Line211.Left = 0.0!
        Me.Line211.LineWeight = 0.0!
        Me.Line211.Name = "Line211"
        Me.Line211.Tag = ""
        Me.Line211.Top = 0.2916667!
        Me.Line211.Width = 7.916667!
        Me.Line211.X1 = 0.0!
        Me.Line211.X2 = 7.916667!
        Me.Line211.Y1 = 0.2916667!
        Me.Line211.Y2 = 0.2916667!
        '
        'Line212
        '
        Me.Line212.Height = 0.0!
        Me.Line212.Left = 0.0!
        Me.Line212.LineWeight = 0.0!
        Me.Line212.Name = "Line212"
        Me.Line212.Tag = ""
        Me.Line212.Top = 0.3125!
        Me.Line212.Width = 7.916667!
        Me.Line212.X1 = 0.0!
        Me.Line212.X2 = 7.916667!
        Me.Line212.Y1 = 0.3125!
        Me.Line212.Y2 = 0.3125!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.BackColor = System.Drawing.Color.White
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.rptProviderNOA_MIRATIX_Provider, Me.Label1, Me.Label7, Me.Label78, Me.txtParentName, Me.txtStreetAddress, Me.txtCity, Me.Label0, Me.txtMailedRegular, Me.txtGiven, Me.Label6, Me.txtApproval, Me.txtDenial, Me.txtChange, Me.txtTerm, Me.txtMailedCertified, Me.Label136, Me.txtEffectiveDate, Me.Label150, Me.Label213, Me.txtProgram, Me.Label219, Me.Label221, Me.Line222, Me.Line223, Me.Line224, Me.Line225, Me.Line226, Me.Line227, Me.Line228, Me.Line229, Me.txtFamilyName, Me.txtFamilyAddressF, Me.txtFamilyCityF, Me.Label233, Me.txtStateZip, Me.Label235, Me.Label236, Me.txtNoticeDistribution, Me.txtDistributionDate, Me.Label239, Me.txtAgency, Me.txtAgencyStreetAddress, Me.txtAgencyCityStateZip, Me.Line243, Me.Label244, Me.Label245, Me.txtSpecialist, Me.txtAgencyPhone, Me.txtAgencyExtension, Me.txtExtension, Me.txtDetermination, Me.txtRecertification, Me.txtTypeOfAction, Me.txtNoDetailProvider, Me.Line303, Me.Line305, Me.SubFamilyNOA_Provider})
        Me.GroupHeader1.Height = 3.458!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'rptProviderNOA_MIRATIX_Provider
        '
        Me.rptProviderNOA_MIRATIX_Provider.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.rptProviderNOA_MIRATIX_Provider.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.rptProviderNOA_MIRATIX_Provider.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.rptProviderNOA_MIRATIX_Provider.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.rptProviderNOA_MIRATIX_Provider.CloseBorder = False
        Me.rptProviderNOA_MIRATIX_Provider.Height = 0.2493056!
        Me.rptProviderNOA_MIRATIX_Provider.Left = 0.0!
        Me.rptProviderNOA_MIRATIX_Provider.Name = "rptProviderNOA_MIRATIX_Provider"
        Me.rptProviderNOA_MIRATIX_Provider.Report = Nothing
        Me.rptProviderNOA_MIRATIX_Provider.ReportName = "rptFamilyNOA_MIRATIX_Provider"
        Me.rptProviderNOA_MIRATIX_Provider.Top = 3.208333!
        Me.rptProviderNOA_MIRATIX_Provider.Width = 7.916667!
        '
        'Label1
        '
        Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.2083333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Name:"
        Me.Label1.Top = 2.0!
        Me.Label1.Width = 7.916667!
        '
        'Label7
        '
        Me.Label7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.2083333!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 3.708333!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = "City:"
        Me.Label7.Top = 2.208333!
        Me.Label7.Width = 2.375!
        '
        'Label78
        '
        Me.Label78.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Height = 0.2083333!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 0.0!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label78.Tag = ""
        Me.Label78.Text = "Address:"
        Me.Label78.Top = 2.208333!
        Me.Label78.Width = 3.708333!
        '
        'txtParentName
        '
        Me.txtParentName.DataField = "FamilyName"
        Me.txtParentName.Height = 0.15625!
        Me.txtParentName.Left = 0.5416667!
        Me.txtParentName.Name = "txtParentName"
        Me.txtParentName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtParentName.Tag = "Source=ParentName"
        Me.txtParentName.Text = "FamilyName"
        Me.txtParentName.Top = 2.041667!
        Me.txtParentName.Width = 5.458333!
        '
        'txtStreetAddress
        '
        Me.txtStreetAddress.DataField = "StreetAddress"
        Me.txtStreetAddress.Height = 0.1666667!
        Me.txtStreetAddress.Left = 0.5416667!
        Me.txtStreetAddress.Name = "txtStreetAddress"
        Me.txtStreetAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtStreetAddress.Tag = ""
        Me.txtStreetAddress.Text = "StreetAddress"
        Me.txtStreetAddress.Top = 2.239583!
        Me.txtStreetAddress.Width = 3.125!
        '
        'txtCity
        '
        Me.txtCity.DataField = "City"
        Me.txtCity.Height = 0.1666667!
        Me.txtCity.Left = 4.0!
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtCity.Tag = ""
        Me.txtCity.Text = "City"
        Me.txtCity.Top = 2.239583!
        Me.txtCity.Width = 2.0!
        '
        'Label0
        '
        Me.Label0.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Height = 0.1666667!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: left"
        Me.Label0.Tag = ""
        Me.Label0.Text = "PARENT/CARETAKER INFORMATION"
        Me.Label0.Top = 1.833333!
        Me.Label0.Width = 7.916667!
        '
        'txtMailedRegular
        '
        Me.txtMailedRegular.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMailedRegular.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMailedRegular.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMailedRegular.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMailedRegular.DataField = "Mailed"
        Me.txtMailedRegular.Height = 0.1666667!
        Me.txtMailedRegular.Left = 3.1875!
        Me.txtMailedRegular.Name = "txtMailedRegular"
        Me.txtMailedRegular.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtMailedRegular.Tag = "Source=Mailed"
        Me.txtMailedRegular.Text = "Mailed"
        Me.txtMailedRegular.Top = 2.4375!
        Me.txtMailedRegular.Visible = False
        Me.txtMailedRegular.Width = 0.1666667!
        '
        'txtGiven
        '
        Me.txtGiven.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGiven.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGiven.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGiven.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGiven.DataField = "Given"
        Me.txtGiven.Height = 0.1666667!
        Me.txtGiven.Left = 3.520833!
        Me.txtGiven.Name = "txtGiven"
        Me.txtGiven.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.txtGiven.Tag = "Source=Given"
        Me.txtGiven.Text = "Given"
        Me.txtGiven.Top = 2.4375!
        Me.txtGiven.Visible = False
        Me.txtGiven.Width = 0.1666667!
        '
        'Label6
        '
        Me.Label6.Height = 0.25!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.0!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "TYPE OF ACTION:"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 1.541667!
        '
        'txtApproval
        '
        Me.txtApproval.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtApproval.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtApproval.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtApproval.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtApproval.DataField = "InitialApproval"
        Me.txtApproval.Height = 0.1666667!
        Me.txtApproval.Left = 3.666667!
        Me.txtApproval.Name = "txtApproval"
        Me.txtApproval.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtApproval.Tag = "Source=InitialApproval"
        Me.txtApproval.Text = "InitialApproval"
        Me.txtApproval.Top = 0.0!
        Me.txtApproval.Visible = False
        Me.txtApproval.Width = 0.1666667!
        '
        'txtDenial
        '
        Me.txtDenial.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDenial.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDenial.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDenial.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDenial.DataField = "Denied"
        Me.txtDenial.Height = 0.1666667!
        Me.txtDenial.Left = 4.166667!
        Me.txtDenial.Name = "txtDenial"
        Me.txtDenial.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDenial.Tag = "Source=DenialTermination"
        Me.txtDenial.Text = "Denied"
        Me.txtDenial.Top = 0.0!
        Me.txtDenial.Visible = False
        Me.txtDenial.Width = 0.1666667!
        '
        'txtChange
        '
        Me.txtChange.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChange.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChange.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChange.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChange.DataField = "Change"
        Me.txtChange.Height = 0.1666667!
        Me.txtChange.Left = 4.0!
        Me.txtChange.Name = "txtChange"
        Me.txtChange.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.txtChange.Tag = "Source=Change"
        Me.txtChange.Text = "Change"
        Me.txtChange.Top = 0.0!
        Me.txtChange.Visible = False
        Me.txtChange.Width = 0.1666667!
        '
        'txtTerm
        '
        Me.txtTerm.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTerm.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTerm.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTerm.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTerm.DataField = "Terminated"
        Me.txtTerm.Height = 0.1666667!
        Me.txtTerm.Left = 3.833333!
        Me.txtTerm.Name = "txtTerm"
        Me.txtTerm.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.txtTerm.Tag = "Source=DenialTermination"
        Me.txtTerm.Text = "Terminated"
        Me.txtTerm.Top = 0.0!
        Me.txtTerm.Visible = False
        Me.txtTerm.Width = 0.1666667!
        '
        'txtMailedCertified
        '
        Me.txtMailedCertified.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMailedCertified.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMailedCertified.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMailedCertified.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMailedCertified.DataField = "CertifiedMail"
        Me.txtMailedCertified.Height = 0.1666667!
        Me.txtMailedCertified.Left = 3.354167!
        Me.txtMailedCertified.Name = "txtMailedCertified"
        Me.txtMailedCertified.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtMailedCertified.Tag = "Source=Mailed"
        Me.txtMailedCertified.Text = "CertifiedMail"
        Me.txtMailedCertified.Top = 2.4375!
        Me.txtMailedCertified.Visible = False
        Me.txtMailedCertified.Width = 0.1666667!
        '
        'Label136
        '
        Me.Label136.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label136.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label136.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label136.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label136.Height = 0.2083333!
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = 5.0!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label136.Tag = ""
        Me.Label136.Text = "EFFECTIVE DATE:"
        Me.Label136.Top = 0.0!
        Me.Label136.Width = 2.895833!
        '
        'txtEffectiveDate
        '
        Me.txtEffectiveDate.DataField = "EffectiveDate"
        Me.txtEffectiveDate.Height = 0.1666667!
        Me.txtEffectiveDate.Left = 6.333333!
        Me.txtEffectiveDate.Name = "txtEffectiveDate"
        Me.txtEffectiveDate.OutputFormat = resources.GetString("txtEffectiveDate.OutputFormat")
        Me.txtEffectiveDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtEffectiveDate.Tag = "Source=EffectiveDate"
        Me.txtEffectiveDate.Text = "EffectiveDate"
        Me.txtEffectiveDate.Top = 0.02083333!
        Me.txtEffectiveDate.Width = 0.875!
        '
        'Label150
        '
        Me.Label150.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label150.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label150.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label150.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label150.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Height = 0.1666667!
        Me.Label150.HyperLink = Nothing
        Me.Label150.Left = 0.0!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: center"
        Me.Label150.Tag = ""
        Me.Label150.Text = "PROVIDER INFORMATION"
        Me.Label150.Top = 3.041667!
        Me.Label150.Width = 7.916667!
        '
        'Label213
        '
        Me.Label213.Height = 0.25!
        Me.Label213.HyperLink = Nothing
        Me.Label213.Left = 0.0!
        Me.Label213.Name = "Label213"
        Me.Label213.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label213.Tag = ""
        Me.Label213.Text = "PROGRAM:"
        Me.Label213.Top = 0.25!
        Me.Label213.Width = 1.541667!
        '
        'txtProgram
        '
        Me.txtProgram.DataField = "ProgramType"
        Me.txtProgram.Height = 0.1875!
        Me.txtProgram.Left = 1.541667!
        Me.txtProgram.Name = "txtProgram"
        Me.txtProgram.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtProgram.Tag = ""
        Me.txtProgram.Text = "ProgramType"
        Me.txtProgram.Top = 0.28125!
        Me.txtProgram.Width = 2.791667!
        '
        'Label219
        '
        Me.Label219.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class

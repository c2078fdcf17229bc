Partial Public Class CertificateAmendmentReport_Bananas_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CertificateAmendmentReport_Bananas_Spanish))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtNoDetail = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.chkRateBook = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkDinner = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkSeverelyHandicapped = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkEvening = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkSaturday = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkVariable = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.txtRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDailyHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtWeeklyHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFTRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPTRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFTCoPay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPTCoPay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtScheduleDetailID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.chkSunday = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkMonday = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkTuesday = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkWednesday = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkThursday = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkFriday = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkWeekend = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkSpecialNeeds = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkExceptionalNeeds = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkBreakfast = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkLunch = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkSnack = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line319 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Label446 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtBarcode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblAgreement = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblCertificate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyAddress1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyCSZ = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhoneExtension = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line263 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtSpecialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label125 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line153 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.subText = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.ScheduleTypeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtScheduleType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label325 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label327 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label305 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label303 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label326 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label352 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label353 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label354 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label328 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label330 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label331 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label333 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label335 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label341 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label342 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label343 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label344 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label345 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label346 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label371 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label373 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label375 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label377 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label379 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label381 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label383 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label385 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label387 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label389 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label337 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label329 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label429 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line322 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ScheduleTypeFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtTotalHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line369 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblRateTypeCodes = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label242 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label175 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label197 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderPayeeNameLabel = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderPayeeName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMemo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMemoOverRMR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label178 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line180 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line182 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtRegistrationMaterials = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPaidByAgency = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPaidByParent = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label206 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label213 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label215 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label216 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line220 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line225 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label229 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label231 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line241 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label288 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFeeDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line290 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtProviderTypeID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.chkAboveRMR = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkNonZeroCoPay = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkEnrolled = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkActual = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkPaidByAgency = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkPaidByParent = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkSiblingDiscount = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.ScheduleIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtPartTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label451 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label449 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFullTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAddress1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblAgreementNontransferrable = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblAgreementRedeemable = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label127 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label128 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label130 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildDOB = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label132 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAge = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label134 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label136 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblStopDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblCertificateRedeemable = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line143 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line144 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line145 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line146 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line147 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line148 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line149 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblCertificateNontransferrable = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSchedule = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblScheduleID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lnScheduleID = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label452 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line453 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line454 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lnStopDate = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line150 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.FeeRateType = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ScheduleIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        CType(Me.txtNoDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRateBook, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDinner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSeverelyHandicapped, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEvening, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSaturday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVariable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDailyHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeeklyHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFTRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPTRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFTCoPay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPTCoPay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduleDetailID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSunday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMonday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTuesday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkWednesday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkThursday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFriday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkWeekend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSpecialNeeds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkExceptionalNeeds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBreakfast, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLunch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSnack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label446, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBarcode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAgreement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCertificate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCSZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhoneExtension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduleType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label325, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label352, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label353, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label354, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label328, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label330, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label331, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label333, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label335, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label341, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label342, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label343, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label344, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label346, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label371, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label373, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label375, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label377, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label379, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label381, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label385, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label387, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label389, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label337, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label329, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label429, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRateTypeCodes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderPayeeNameLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderPayeeName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMemoOverRMR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegistrationMaterials, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPaidByAgency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPaidByParent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderTypeID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAboveRMR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNonZeroCoPay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEnrolled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPaidByAgency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPaidByParent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSiblingDiscount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label451, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label449, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAgreementNontransferrable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAgreementRedeemable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildDOB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCertificateRedeemable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCertificateNontransferrable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblScheduleID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label452, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FeeRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanShrink = True
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNoDetail, Me.chkRateBook, Me.chkDinner, Me.chkSeverelyHandicapped, Me.chkEvening, Me.chkSaturday, Me.chkVariable, Me.txtRateType, Me.txtStartTime, Me.txtStopTime, Me.txtDailyHours, Me.txtWeeklyHours, Me.txtFTRate, Me.txtPTRate, Me.txtFTCoPay, Me.txtPTCoPay, Me.txtProgramCode, Me.txtScheduleDetailID, Me.chkSunday, Me.chkMonday, Me.chkTuesday, Me.chkWednesday, Me.chkThursday, Me.chkFriday, Me.chkWeekend, Me.chkSpecialNeeds, Me.chkExceptionalNeeds, Me.chkBreakfast, Me.chkLunch, Me.chkSnack, Me.Line319, Me.Line6, Me.Line4})
        Me.Detail.Height = 0.167!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtNoDetail
        '
        Me.txtNoDetail.Height = 0.1666667!
        Me.txtNoDetail.Left = 0!
        Me.txtNoDetail.Name = "txtNoDetail"
        Me.txtNoDetail.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtNoDetail.Tag = ""
        Me.txtNoDetail.Text = "  No day or rate information has been entered for this schedule."
        Me.txtNoDetail.Top = 0!
        Me.txtNoDetail.Width = 7.90625!
        '
        'chkRateBook
        '
        Me.chkRateBook.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkRateBook.DataField = "RateBook"
        Me.chkRateBook.Height = 0.167!
        Me.chkRateBook.Left = 7.083!
        Me.chkRateBook.Name = "chkRateBook"
        Me.chkRateBook.Style = ""
        Me.chkRateBook.Text = ""
        Me.chkRateBook.Top = 0!
        Me.chkRateBook.Width = 0.2080001!
        '
        'chkDinner
        '
        Me.chkDinner.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkDinner.DataField = "Dinner"
        Me.chkDinner.Height = 0.167!
        Me.chkDinner.Left = 7.792!
        Me.chkDinner.Name = "chkDinner"
        Me.chkDinner.Style = ""
        Me.chkDinner.Text = ""
        Me.chkDinner.Top = 0!
        Me.chkDinner.Width = 0.1660004!
        '
        'chkSeverelyHandicapped
        '
        Me.chkSeverelyHandicapped.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkSeverelyHandicapped.DataField = "SeverelyHandicapped"
        Me.chkSeverelyHandicapped.Height = 0.167!
        Me.chkSeverelyHandicapped.Left = 4.082!
        Me.chkSeverelyHandicapped.Name = "chkSeverelyHandicapped"
        Me.chkSeverelyHandicapped.Style = ""
        Me.chkSeverelyHandicapped.Text = ""
        Me.chkSeverelyHandicapped.Top = 0!
        Me.chkSeverelyHandicapped.Width = 0.2080001!
        '
        'chkEvening
        '
        Me.chkEvening.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkEvening.DataField = "Evening"
        Me.chkEvening.Height = 0.167!
        Me.chkEvening.Left = 3.167!
        Me.chkEvening.Name = "chkEvening"
        Me.chkEvening.Style = ""
        Me.chkEvening.Text = ""
        Me.chkEvening.Top = 0!
        Me.chkEvening.Width = 0.2080002!
        '
        'chkSaturday
        '
        Me.chkSaturday.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkSaturday.DataField = "Saturday"
        Me.chkSaturday.Height = 0.167!
        Me.chkSaturday.Left = 1.25!
        Me.chkSaturday.Name = "chkSaturday"
        Me.chkSaturday.Style = ""
        Me.chkSaturday.Text = ""
        Me.chkSaturday.Top = 0!
        Me.chkSaturday.Width = 0.1669998!
        '
        'chkVariable
        '
        Me.chkVariable.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkVariable.DataField = "Variable"
        Me.chkVariable.Height = 0.167!
        Me.chkVariable.Left = 0!
        Me.chkVariable.Name = "chkVariable"
        Me.chkVariable.Style = ""
        Me.chkVariable.Text = ""
        Me.chkVariable.Top = 0!
        Me.chkVariable.Width = 0.25!
        '
        'txtRateType
        '
        Me.txtRateType.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateType.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateType.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateType.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateType.DataField = "RateType"
        Me.txtRateType.Height = 0.1666667!
        Me.txtRateType.Left = 4.291!
        Me.txtRateType.Name = "txtRateType"
        Me.txtRateType.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtRateType.Tag = ""
        Me.txtRateType.Text = "RateType"
        Me.txtRateType.Top = 0!
        Me.txtRateType.Width = 0.3756661!
        '
        'txtStartTime
        '
        Me.txtStartTime.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtStartTime.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtStartTime.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtStartTime.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtStartTime.DataField = "StartTime"
        Me.txtStartTime.Height = 0.1666667!
        Me.txtStartTime.Left = 1.416667!
        Me.txtStartTime.Name = "txtStartTime"
        Me.txtStartTime.OutputFormat = resources.GetString("txtStartTime.OutputFormat")
        Me.txtStartTime.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtStartTime.Tag = ""
        Me.txtStartTime.Text = "StartTime"
        Me.txtStartTime.Top = 0!
        Me.txtStartTime.Width = 0.5416667!
        '
        'txtStopTime
        '
        Me.txtStopTime.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtStopTime.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtStopTime.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtStopTime.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtStopTime.DataField = "StopTime"
        Me.txtStopTime.Height = 0.1666667!
        Me.txtStopTime.Left = 1.958333!
        Me.txtStopTime.Name = "txtStopTime"
        Me.txtStopTime.OutputFormat = resources.GetString("txtStopTime.OutputFormat")
        Me.txtStopTime.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtStopTime.Tag = ""
        Me.txtStopTime.Text = "StopTime"
        Me.txtStopTime.Top = 0!
        Me.txtStopTime.Width = 0.5416667!
        '
        'txtDailyHours
        '
        Me.txtDailyHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDailyHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDailyHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDailyHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDailyHours.DataField = "Hours"
        Me.txtDailyHours.Height = 0.1666667!
        Me.txtDailyHours.Left = 2.5!
        Me.txtDailyHours.Name = "txtDailyHours"
        Me.txtDailyHours.OutputFormat = resources.GetString("txtDailyHours.OutputFormat")
        Me.txtDailyHours.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        Me.txtDailyHours.Tag = ""
        Me.txtDailyHours.Text = "Hours"
        Me.txtDailyHours.Top = 0!
        Me.txtDailyHours.Width = 0.3530002!
        '
        'txtWeeklyHours
        '
        Me.txtWeeklyHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWeeklyHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWeeklyHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWeeklyHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWeeklyHours.DataField = "WeeklyHours"
        Me.txtWeeklyHours.Height = 0.1666667!
        Me.txtWeeklyHours.Left = 2.853!
        Me.txtWeeklyHours.Name = "txtWeeklyHours"
        Me.txtWeeklyHours.OutputFormat = resources.GetString("txtWeeklyHours.OutputFormat")
        Me.txtWeeklyHours.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        Me.txtWeeklyHours.Tag = ""
        Me.txtWeeklyHours.Text = "WeeklyHours"
        Me.txtWeeklyHours.Top = 0!
        Me.txtWeeklyHours.Width = 0.3136661!
        '
        'txtFTRate
        '
        Me.txtFTRate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFTRate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFTRate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFTRate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFTRate.DataField = "FullTimeRate"
        Me.txtFTRate.Height = 0.1666667!
        Me.txtFTRate.Left = 5.084!
        Me.txtFTRate.Name = "txtFTRate"
        Me.txtFTRate.OutputFormat = resources.GetString("txtFTRate.OutputFormat")
        Me.txtFTRate.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        Me.txtFTRate.Tag = ""
        Me.txtFTRate.Text = "FullTimeRate"
        Me.txtFTRate.Top = 0!
        Me.txtFTRate.Width = 0.5203333!
        '
        'txtPTRate
        '
        Me.txtPTRate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPTRate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPTRate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPTRate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPTRate.DataField = "PartTimeRate"
        Me.txtPTRate.Height = 0.1666667!
        Me.txtPTRate.Left = 5.604666!
        Me.txtPTRate.Name = "txtPTRate"
        Me.txtPTRate.OutputFormat = resources.GetString("txtPTRate.OutputFormat")
        Me.txtPTRate.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        Me.txtPTRate.Tag = ""
        Me.txtPTRate.Text = "PartTimeRate"
        Me.txtPTRate.Top = 0!
        Me.txtPTRate.Width = 0.5203333!
        '
        'txtFTCoPay
        '
        Me.txtFTCoPay.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFTCoPay.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFTCoPay.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFTCoPay.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFTCoPay.DataField = "FullTimeCoPay"
        Me.txtFTCoPay.Height = 0.1666667!
        Me.txtFTCoPay.Left = 6.125!
        Me.txtFTCoPay.Name = "txtFTCoPay"
        Me.txtFTCoPay.OutputFormat = resources.GetString("txtFTCoPay.OutputFormat")
        Me.txtFTCoPay.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        Me.txtFTCoPay.Tag = ""
        Me.txtFTCoPay.Text = "FullTimeCoPay"
        Me.txtFTCoPay.Top = 0!
        Me.txtFTCoPay.Width = 0.4583333!
        '
        'txtPTCoPay
        '
        Me.txtPTCoPay.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPTCoPay.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPTCoPay.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPTCoPay.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPTCoPay.DataField = "PartTimeCoPay"
        Me.txtPTCoPay.Height = 0.1666667!
        Me.txtPTCoPay.Left = 6.583333!
        Me.txtPTCoPay.Name = "txtPTCoPay"
        Me.txtPTCoPay.OutputFormat = resources.GetString("txtPTCoPay.OutputFormat")
        Me.txtPTCoPay.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        Me.txtPTCoPay.Tag = ""
        Me.txtPTCoPay.Text = "PartTimeCoPay"
        Me.txtPTCoPay.Top = 0!
        Me.txtPTCoPay.Width = 0.5!
        '
        'txtProgramCode
        '
        Me.txtProgramCode.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgramCode.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgramCode.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgramCode.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgramCode.DataField = "ProgramCode"
        Me.txtProgramCode.Height = 0.1666667!
        Me.txtProgramCode.Left = 4.666667!
        Me.txtProgramCode.Name = "txtProgramCode"
        Me.txtProgramCode.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtProgramCode.Tag = ""
        Me.txtProgramCode.Text = "ProgramCode"
        Me.txtProgramCode.Top = 0!
        Me.txtProgramCode.Width = 0.4173331!
        '
        'txtScheduleDetailID
        '
        Me.txtScheduleDetailID.DataField = "ScheduleDetailID"
        Me.txtScheduleDetailID.Height = 0.1458333!
        Me.txtScheduleDetailID.Left = 3.229!
        Me.txtScheduleDetailID.Name = "txtScheduleDetailID"
        Me.txtScheduleDetailID.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtScheduleDetailID.Tag = ""
        Me.txtScheduleDetailID.Text = "ScheduleDetailID"
        Me.txtScheduleDetailID.Top = 0!
        Me.txtScheduleDetailID.Visible = False
        Me.txtScheduleDetailID.Width = 0.5!
        '
        'chkSunday
        '
        Me.chkSunday.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkSunday.DataField = "Sunday"
        Me.chkSunday.Height = 0.167!
        Me.chkSunday.Left = 0.25!
        Me.chkSunday.Name = "chkSunday"
        Me.chkSunday.Style = ""
        Me.chkSunday.Text = ""
        Me.chkSunday.Top = 0!
        Me.chkSunday.Width = 0.1669998!
        '
        'chkMonday
        '
        Me.chkMonday.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkMonday.DataField = "Monday"
        Me.chkMonday.Height = 0.167!
        Me.chkMonday.Left = 0.416!
        Me.chkMonday.Name = "chkMonday"
        Me.chkMonday.Style = ""
        Me.chkMonday.Text = ""
        Me.chkMonday.Top = 0!
        Me.chkMonday.Width = 0.1669998!
        '
        'chkTuesday
        '
        Me.chkTuesday.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkTuesday.DataField = "Tuesday"
        Me.chkTuesday.Height = 0.167!
        Me.chkTuesday.Left = 0.583!
        Me.chkTuesday.Name = "chkTuesday"
        Me.chkTuesday.Style = ""
        Me.chkTuesday.Text = ""
        Me.chkTuesday.Top = 0!
        Me.chkTuesday.Width = 0.1669998!
        '
        'chkWednesday
        '
        Me.chkWednesday.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkWednesday.DataField = "Wednesday"
        Me.chkWednesday.Height = 0.167!
        Me.chkWednesday.Left = 0.75!
        Me.chkWednesday.Name = "chkWednesday"
        Me.chkWednesday.Style = ""
        Me.chkWednesday.Text = ""
        Me.chkWednesday.Top = 0!
        Me.chkWednesday.Width = 0.1669998!
        '
        'chkThursday
        '
        Me.chkThursday.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkThursday.DataField = "Thursday"
        Me.chkThursday.Height = 0.167!
        Me.chkThursday.Left = 0.916!
        Me.chkThursday.Name = "chkThursday"
        Me.chkThursday.Style = ""
        Me.chkThursday.Text = ""
        Me.chkThursday.Top = 0!
        Me.chkThursday.Width = 0.1669998!
        '
        'chkFriday
        '
        Me.chkFriday.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkFriday.DataField = "Friday"
        Me.chkFriday.Height = 0.167!
        Me.chkFriday.Left = 1.083!
        Me.chkFriday.Name = "chkFriday"
        Me.chkFriday.Style = ""
        Me.chkFriday.Text = ""
        Me.chkFriday.Top = 0!
        Me.chkFriday.Width = 0.1669998!
        '
        'chkWeekend
        '
        Me.chkWeekend.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkWeekend.DataField = "Weekend"
        Me.chkWeekend.Height = 0.167!
        Me.chkWeekend.Left = 3.374!
        Me.chkWeekend.Name = "chkWeekend"
        Me.chkWeekend.Style = ""
        Me.chkWeekend.Text = ""
        Me.chkWeekend.Top = 0!
        Me.chkWeekend.Width = 0.2080001!
        '
        'chkSpecialNeeds
        '
        Me.chkSpecialNeeds.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkSpecialNeeds.DataField = "SpecialNeeds"
        Me.chkSpecialNeeds.Height = 0.167!
        Me.chkSpecialNeeds.Left = 3.584!
        Me.chkSpecialNeeds.Name = "chkSpecialNeeds"
        Me.chkSpecialNeeds.Style = ""
        Me.chkSpecialNeeds.Text = ""
        Me.chkSpecialNeeds.Top = 0!
        Me.chkSpecialNeeds.Width = 0.2080001!
        '
        'chkExceptionalNeeds
        '
        Me.chkExceptionalNeeds.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkExceptionalNeeds.DataField = "ExceptionalNeeds"
        Me.chkExceptionalNeeds.Height = 0.167!
        Me.chkExceptionalNeeds.Left = 3.791!
        Me.chkExceptionalNeeds.Name = "chkExceptionalNeeds"
        Me.chkExceptionalNeeds.Style = ""
        Me.chkExceptionalNeeds.Text = ""
        Me.chkExceptionalNeeds.Top = 0!
        Me.chkExceptionalNeeds.Width = 0.2906944!
        '
        'chkBreakfast
        '
        Me.chkBreakfast.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkBreakfast.DataField = "Breakfast"
        Me.chkBreakfast.Height = 0.167!
        Me.chkBreakfast.Left = 7.292!
        Me.chkBreakfast.Name = "chkBreakfast"
        Me.chkBreakfast.Style = ""
        Me.chkBreakfast.Text = ""
        Me.chkBreakfast.Top = 0!
        Me.chkBreakfast.Width = 0.1659998!
        '
        'chkLunch
        '
        Me.chkLunch.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkLunch.DataField = "Lunch"
        Me.chkLunch.Height = 0.167!
        Me.chkLunch.Left = 7.458!
        Me.chkLunch.Name = "chkLunch"
        Me.chkLunch.Style = ""
        Me.chkLunch.Text = ""
        Me.chkLunch.Top = 0!
        Me.chkLunch.Width = 0.1659999!
        '
        'chkSnack
        '
        Me.chkSnack.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkSnack.DataField = "Snack"
        Me.chkSnack.Height = 0.167!
        Me.chkSnack.Left = 7.624!
        Me.chkSnack.Name = "chkSnack"
        Me.chkSnack.Style = ""
        Me.chkSnack.Text = ""
        Me.chkSnack.Top = 0!
        Me.chkSnack.Width = 0.1659999!
        '
        'Line319
        '
        Me.Line319.Height = 0.1666667!
        Me.Line319.Left = 0!
        Me.Line319.LineWeight = 2!
        Me.Line319.Name = "Line319"
        Me.Line319.Tag = ""
        Me.Line319.Top = 0!
        Me.Line319.Width = 0!
        Me.Line319.X1 = 0!
        Me.Line319.X2 = 0!
        Me.Line319.Y1 = 0!
        Me.Line319.Y2 = 0.1666667!
        '
        'Line6
        '
        Me.Line6.Height = 0.2264541!
        Me.Line6.Left = 7.99!
        Me.Line6.LineWeight = 4!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0!
        Me.Line6.Width = 0.0003342628!
        Me.Line6.X1 = 7.99!
        Me.Line6.X2 = 7.990334!
        Me.Line6.Y1 = 0.2264541!
        Me.Line6.Y2 = 0!
        '
        'Line4
        '
        Me.Line4.Height = 0.2264541!
        Me.Line4.Left = 0!
        Me.Line4.LineWeight = 4!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0!
        Me.Line4.Width = 0.000333786!
        Me.Line4.X1 = 0!
        Me.Line4.X2 = 0.000333786!
        Me.Line4.Y1 = 0.2264541!
        Me.Line4.Y2 = 0!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label446, Me.txtBarcode, Me.ReportInfo2, Me.ReportInfo1})
        Me.PageFooter.Name = "PageFooter"
        '
        'Label446
        '
        Me.Label446.Height = 0.1666667!
        Me.Label446.HyperLink = Nothing
        Me.Label446.Left = 3.084!
        Me.Label446.Name = "Label446"
        Me.Label446.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set" &
    ": 1"
        Me.Label446.Tag = ""
        Me.Label446.Text = "Fecha de Impresión:"
        Me.Label446.Top = 3.72529E-09!
        Me.Label446.Width = 1.062!
        '
        'txtBarcode
        '
        Me.txtBarcode.DataField = "Barcode"
        Me.txtBarcode.Height = 0.25!
        Me.txtBarcode.Left = 5.5!
        Me.txtBarcode.Name = "txtBarcode"
        Me.txtBarcode.Style = "background-color: White; color: Black; font-size: 16pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtBarcode.Tag = ""
        Me.txtBarcode.Text = "Barcode"
        Me.txtBarcode.Top = 0!
        Me.txtBarcode.Visible = False
        Me.txtBarcode.Width = 2.458333!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "{RunDateTime:M/d/yyyy}"
        Me.ReportInfo2.Height = 0.166!
        Me.ReportInfo2.Left = 4.188!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.ReportInfo2.Top = 0!
        Me.ReportInfo2.Width = 0.9680001!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "CDC 181 P. {PageNumber} (1/98)"
        Me.ReportInfo1.Height = 0.1979167!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-family: Times New Roman; font-size: 9pt"
        Me.ReportInfo1.Top = 0!
        Me.ReportInfo1.Width = 2.448!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblAgreement, Me.lblCertificate, Me.txtAgencyName, Me.txtAgencyAddress1, Me.txtAgencyCSZ, Me.txtAgencyPhoneExtension, Me.Line263, Me.txtSpecialist, Me.Label125, Me.Line153, Me.LogoImage})
        Me.ReportHeader.Height = 1.510667!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblAgreement
        '
        Me.lblAgreement.Height = 0.25!
        Me.lblAgreement.HyperLink = Nothing
        Me.lblAgreement.Left = 0!
        Me.lblAgreement.Name = "lblAgreement"
        Me.lblAgreement.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: center"
        Me.lblAgreement.Tag = ""
        Me.lblAgreement.Text = "ACUERDO DE CUIDADO DE NIÑOS"
        Me.lblAgreement.Top = 1.25!
        Me.lblAgreement.Width = 8.0!
        '
        'lblCertificate
        '
        Me.lblCertificate.Height = 0.25!
        Me.lblCertificate.HyperLink = Nothing
        Me.lblCertificate.Left = 0!
        Me.lblCertificate.Name = "lblCertificate"
        Me.lblCertificate.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: center"
        Me.lblCertificate.Tag = ""
        Me.lblCertificate.Text = "CONTRATO DE ENMIENDA/CERTIFICADO DE CUIDADO DE NIÑOS"
        Me.lblCertificate.Top = 1.25!
        Me.lblCertificate.Width = 8.0!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.219!
        Me.txtAgencyName.Left = 0!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0!
        Me.txtAgencyName.Width = 8.0!
        '
        'txtAgencyAddress1
        '
        Me.txtAgencyAddress1.DataField = "Address1"
        Me.txtAgencyAddress1.Height = 0.219!
        Me.txtAgencyAddress1.Left = 0!
        Me.txtAgencyAddress1.Name = "txtAgencyAddress1"
        Me.txtAgencyAddress1.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtAgencyAddress1.Tag = ""
        Me.txtAgencyAddress1.Text = "Address1"
        Me.txtAgencyAddress1.Top = 0.251!
        Me.txtAgencyAddress1.Width = 8.0!
        '
        'txtAgencyCSZ
        '
        Me.txtAgencyCSZ.DataField = "AgencyCSZ"
        Me.txtAgencyCSZ.Height = 0.2400001!
        Me.txtAgencyCSZ.Left = 0!
        Me.txtAgencyCSZ.Name = "txtAgencyCSZ"
        Me.txtAgencyCSZ.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.txtAgencyCSZ.Tag = ""
        Me.txtAgencyCSZ.Text = "AgencyCSZ"
        Me.txtAgencyCSZ.Top = 0.483!
        Me.txtAgencyCSZ.Width = 8.0!
        '
        'txtAgencyPhoneExtension
        '
        Me.txtAgencyPhoneExtension.DataField = "AgencyPhoneExtension"
        Me.txtAgencyPhoneExtension.Height = 0.219!
        Me.txtAgencyPhoneExtension.Left = 0!
        Me.txtAgencyPhoneExtension.Name = "txtAgencyPhoneExtension"
        Me.txtAgencyPhoneExtension.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtAgencyPhoneExtension.Tag = ""
        Me.txtAgencyPhoneExtension.Text = "AgencyPhoneExtension"
        Me.txtAgencyPhoneExtension.Top = 0.705!
        Me.txtAgencyPhoneExtension.Width = 8.0!
        '
        'Line263
        '
        Me.Line263.Height = 0!
        Me.Line263.Left = 0!
        Me.Line263.LineWeight = 3!
        Me.Line263.Name = "Line263"
        Me.Line263.Tag = ""
        Me.Line263.Top = 1.25!
        Me.Line263.Width = 8.0!
        Me.Line263.X1 = 0!
        Me.Line263.X2 = 8.0!
        Me.Line263.Y1 = 1.25!
        Me.Line263.Y2 = 1.25!
        '
        'txtSpecialist
        '
        Me.txtSpecialist.DataField = "SpecialistName"
        Me.txtSpecialist.Height = 0.15625!
        Me.txtSpecialist.Left = 6.417!
        Me.txtSpecialist.Name = "txtSpecialist"
        Me.txtSpecialist.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtSpecialist.Tag = ""
        Me.txtSpecialist.Text = "SpecialistName"
        Me.txtSpecialist.Top = 1.031!
        Me.txtSpecialist.Width = 1.541667!
        '
        'Label125
        '
        Me.Label125.Height = 0.15625!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 5.095!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label125.Tag = ""
        Me.Label125.Text = "Especialista de Proyecto:"
        Me.Label125.Top = 1.031!
        Me.Label125.Width = 1.291!
        '
        'Line153
        '
        Me.Line153.Height = 0!
        Me.Line153.Left = 6.417!
        Me.Line153.LineWeight = 0!
        Me.Line153.Name = "Line153"
        Me.Line153.Tag = ""
        Me.Line153.Top = 1.197667!
        Me.Line153.Width = 1.552083!
        Me.Line153.X1 = 6.417!
        Me.Line153.X2 = 7.969083!
        Me.Line153.Y1 = 1.197667!
        Me.Line153.Y2 = 1.197667!
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.subText})
        Me.ReportFooter.Name = "ReportFooter"
        '
        'subText
        '
        Me.subText.CloseBorder = False
        Me.subText.Height = 0.2076389!
        Me.subText.Left = 0!
        Me.subText.Name = "subText"
        Me.subText.Report = Nothing
        Me.subText.ReportName = "CertificateReport_Text"
        Me.subText.Top = 0!
        Me.subText.Width = 7.989583!
        '
        'ScheduleTypeHeader
        '
        Me.ScheduleTypeHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtScheduleType, Me.Label325, Me.Label327, Me.Label305, Me.Label303, Me.Label326, Me.Label352, Me.Label353, Me.Label354, Me.Label328, Me.Label330, Me.Label331, Me.Label333, Me.Label335, Me.Label341, Me.Label342, Me.Label343, Me.Label344, Me.Label345, Me.Label346, Me.Label371, Me.Label373, Me.Label375, Me.Label377, Me.Label379, Me.Label381, Me.Label383, Me.Label385, Me.Label387, Me.Label389, Me.Label337, Me.Label329, Me.Label429, Me.Line2, Me.Line3, Me.Line322})
        Me.ScheduleTypeHeader.DataField = "ScheduleType"
        Me.ScheduleTypeHeader.Height = 0.5208334!
        Me.ScheduleTypeHeader.Name = "ScheduleTypeHeader"
        '
        'txtScheduleType
        '
        Me.txtScheduleType.DataField = "ScheduleType"
        Me.txtScheduleType.Height = 0.1666667!
        Me.txtScheduleType.Left = 0!
        Me.txtScheduleType.Name = "txtScheduleType"
        Me.txtScheduleType.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtScheduleType.Tag = ""
        Me.txtScheduleType.Text = "ScheduleType"
        Me.txtScheduleType.Top = 0.02083335!
        Me.txtScheduleType.Width = 8.0!
        '
        'Label325
        '
        Me.Label325.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label325.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label325.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label325.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label325.Height = 0.1659722!
        Me.Label325.HyperLink = Nothing
        Me.Label325.Left = 5.084!
        Me.Label325.Name = "Label325"
        Me.Label325.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label325.Tag = "DetachedLabel"
        Me.Label325.Text = " $ Cuota"
        Me.Label325.Top = 0.1874999!
        Me.Label325.Width = 1.041!
        '
        'Label327
        '
        Me.Label327.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label327.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label327.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label327.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label327.Height = 0.1666667!
        Me.Label327.HyperLink = Nothing
        Me.Label327.Left = 5.604666!
        Me.Label327.Name = "Label327"
        Me.Label327.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label327.Tag = "DetachedLabel"
        Me.Label327.Text = "TP"
        Me.Label327.Top = 0.3541667!
        Me.Label327.Width = 0.5203333!
        '
        'Label305
        '
        Me.Label305.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label305.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label305.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label305.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label305.Height = 0.3326389!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 2.853!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label305.Tag = "DetachedLabel"
        Me.Label305.Text = "Horas Sem."
        Me.Label305.Top = 0.1874999!
        Me.Label305.Width = 0.3129718!
        '
        'Label303
        '
        Me.Label303.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label303.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label303.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label303.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label303.Height = 0.3333333!
        Me.Label303.HyperLink = Nothing
        Me.Label303.Left = 4.291!
        Me.Label303.Name = "Label303"
        Me.Label303.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label303.Tag = "DetachedLabel"
        Me.Label303.Text = "Tipo de Cuota*"
        Me.Label303.Top = 0.1874999!
        Me.Label303.Width = 0.3756661!
        '
        'Label326
        '
        Me.Label326.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label326.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label326.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label326.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label326.Height = 0.1666667!
        Me.Label326.HyperLink = Nothing
        Me.Label326.Left = 5.084!
        Me.Label326.Name = "Label326"
        Me.Label326.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label326.Tag = "DetachedLabel"
        Me.Label326.Text = "TC"
        Me.Label326.Top = 0.354!
        Me.Label326.Width = 0.5203333!
        '
        'Label352
        '
        Me.Label352.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label352.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label352.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label352.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label352.Height = 0.1666667!
        Me.Label352.HyperLink = Nothing
        Me.Label352.Left = 6.125!
        Me.Label352.Name = "Label352"
        Me.Label352.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label352.Tag = "DetachedLabel"
        Me.Label352.Text = " $ Co-Pago"
        Me.Label352.Top = 0.1874999!
        Me.Label352.Width = 0.9583333!
        '
        'Label353
        '
        Me.Label353.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label353.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label353.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label353.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label353.Height = 0.1666667!
        Me.Label353.HyperLink = Nothing
        Me.Label353.Left = 6.583333!
        Me.Label353.Name = "Label353"
        Me.Label353.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label353.Tag = "DetachedLabel"
        Me.Label353.Text = "TP"
        Me.Label353.Top = 0.3541667!
        Me.Label353.Width = 0.5!
        '
        'Label354
        '
        Me.Label354.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label354.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label354.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label354.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label354.Height = 0.1666667!
        Me.Label354.HyperLink = Nothing
        Me.Label354.Left = 6.125!
        Me.Label354.Name = "Label354"
        Me.Label354.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label354.Tag = "DetachedLabel"
        Me.Label354.Text = "TC"
        Me.Label354.Top = 0.3541667!
        Me.Label354.Width = 0.4583333!
        '
        'Label328
        '
        Me.Label328.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label328.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label328.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label328.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label328.Height = 0.3326389!
        Me.Label328.HyperLink = Nothing
        Me.Label328.Left = 1.958333!
        Me.Label328.Name = "Label328"
        Me.Label328.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label328.Tag = "DetachedLabel"
        Me.Label328.Text = "Tiempo Term."
        Me.Label328.Top = 0.1874999!
        Me.Label328.Width = 0.5409721!
        '
        'Label330
        '
        Me.Label330.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label330.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label330.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label330.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label330.Height = 0.3326389!
        Me.Label330.HyperLink = Nothing
        Me.Label330.Left = 1.416667!
        Me.Label330.Name = "Label330"
        Me.Label330.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label330.Tag = "DetachedLabel"
        Me.Label330.Text = "Tiempo Comen."
        Me.Label330.Top = 0.1874999!
        Me.Label330.Width = 0.5409721!
        '
        'Label331
        '
        Me.Label331.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label331.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label331.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label331.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label331.Height = 0.3326389!
        Me.Label331.HyperLink = Nothing
        Me.Label331.Left = 2.5!
        Me.Label331.Name = "Label331"
        Me.Label331.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label331.Tag = "DetachedLabel"
        Me.Label331.Text = "Horas Diarias"
        Me.Label331.Top = 0.1874999!
        Me.Label331.Width = 0.3530002!
        '
        'Label333
        '
        Me.Label333.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label333.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label333.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label333.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label333.Height = 0.1659722!
        Me.Label333.HyperLink = Nothing
        Me.Label333.Left = 0.25!
        Me.Label333.Name = "Label333"
        Me.Label333.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label333.Tag = "DetachedLabel"
        Me.Label333.Text = "Días"
        Me.Label333.Top = 0.1874999!
        Me.Label333.Width = 1.166667!
        '
        'Label335
        '
        Me.Label335.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label335.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label335.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label335.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label335.Height = 0.1666667!
        Me.Label335.HyperLink = Nothing
        Me.Label335.Left = 0.25!
        Me.Label335.Name = "Label335"
        Me.Label335.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label335.Tag = "DetachedLabel"
        Me.Label335.Text = "D"
        Me.Label335.Top = 0.3541667!
        Me.Label335.Width = 0.1666667!
        '
        'Label341
        '
        Me.Label341.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label341.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label341.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label341.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label341.Height = 0.1666667!
        Me.Label341.HyperLink = Nothing
        Me.Label341.Left = 0.4166667!
        Me.Label341.Name = "Label341"
        Me.Label341.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label341.Tag = "DetachedLabel"
        Me.Label341.Text = "L"
        Me.Label341.Top = 0.3541667!
        Me.Label341.Width = 0.1666667!
        '
        'Label342
        '
        Me.Label342.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label342.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label342.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label342.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label342.Height = 0.1666667!
        Me.Label342.HyperLink = Nothing
        Me.Label342.Left = 0.5833333!
        Me.Label342.Name = "Label342"
        Me.Label342.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label342.Tag = "DetachedLabel"
        Me.Label342.Text = "M"
        Me.Label342.Top = 0.3541667!
        Me.Label342.Width = 0.1666667!
        '
        'Label343
        '
        Me.Label343.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label343.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label343.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label343.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label343.Height = 0.1666667!
        Me.Label343.HyperLink = Nothing
        Me.Label343.Left = 0.75!
        Me.Label343.Name = "Label343"
        Me.Label343.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label343.Tag = "DetachedLabel"
        Me.Label343.Text = "Mi"
        Me.Label343.Top = 0.3541667!
        Me.Label343.Width = 0.1666667!
        '
        'Label344
        '
        Me.Label344.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label344.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label344.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label344.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label344.Height = 0.1666667!
        Me.Label344.HyperLink = Nothing
        Me.Label344.Left = 0.9166667!
        Me.Label344.Name = "Label344"
        Me.Label344.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label344.Tag = "DetachedLabel"
        Me.Label344.Text = "J"
        Me.Label344.Top = 0.3541667!
        Me.Label344.Width = 0.1666667!
        '
        'Label345
        '
        Me.Label345.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label345.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label345.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label345.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label345.Height = 0.1666667!
        Me.Label345.HyperLink = Nothing
        Me.Label345.Left = 1.083333!
        Me.Label345.Name = "Label345"
        Me.Label345.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label345.Tag = "DetachedLabel"
        Me.Label345.Text = "V"
        Me.Label345.Top = 0.3541667!
        Me.Label345.Width = 0.1666667!
        '
        'Label346
        '
        Me.Label346.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label346.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label346.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label346.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label346.Height = 0.1666667!
        Me.Label346.HyperLink = Nothing
        Me.Label346.Left = 1.25!
        Me.Label346.Name = "Label346"
        Me.Label346.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label346.Tag = "DetachedLabel"
        Me.Label346.Text = "S"
        Me.Label346.Top = 0.3541667!
        Me.Label346.Width = 0.1666667!
        '
        'Label371
        '
        Me.Label371.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Height = 0.3326389!
        Me.Label371.HyperLink = Nothing
        Me.Label371.Left = 3.166667!
        Me.Label371.Name = "Label371"
        Me.Label371.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label371.Tag = "DetachedLabel"
        Me.Label371.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & "DN"
        Me.Label371.Top = 0.1874999!
        Me.Label371.Width = 0.2076389!
        '
        'Label373
        '
        Me.Label373.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label373.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label373.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label373.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label373.Height = 0.3326389!
        Me.Label373.HyperLink = Nothing
        Me.Label373.Left = 3.375!
        Me.Label373.Name = "Label373"
        Me.Label373.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label373.Tag = "DetachedLabel"
        Me.Label373.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FS"
        Me.Label373.Top = 0.1874999!
        Me.Label373.Width = 0.2076389!
        '
        'Label375
        '
        Me.Label375.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label375.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label375.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label375.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label375.Height = 0.3326389!
        Me.Label375.HyperLink = Nothing
        Me.Label375.Left = 3.583333!
        Me.Label375.Name = "Label375"
        Me.Label375.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label375.Tag = "DetachedLabel"
        Me.Label375.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NE"
        Me.Label375.Top = 0.1874999!
        Me.Label375.Width = 0.2076389!
        '
        'Label377
        '
        Me.Label377.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Height = 0.3326389!
        Me.Label377.HyperLink = Nothing
        Me.Label377.Left = 3.791667!
        Me.Label377.Name = "Label377"
        Me.Label377.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label377.Tag = "DetachedLabel"
        Me.Label377.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NEx"
        Me.Label377.Top = 0.1874999!
        Me.Label377.Width = 0.2903332!
        '
        'Label379
        '
        Me.Label379.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label379.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label379.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label379.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label379.Height = 0.3326389!
        Me.Label379.HyperLink = Nothing
        Me.Label379.Left = 4.083!
        Me.Label379.Name = "Label379"
        Me.Label379.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label379.Tag = "DetachedLabel"
        Me.Label379.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & "IS"
        Me.Label379.Top = 0.1874999!
        Me.Label379.Width = 0.2076389!
        '
        'Label381
        '
        Me.Label381.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label381.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label381.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label381.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label381.Height = 0.3326389!
        Me.Label381.HyperLink = Nothing
        Me.Label381.Left = 7.083333!
        Me.Label381.Name = "Label381"
        Me.Label381.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1; ddo-font-vertical: true"
        Me.Label381.Tag = "DetachedLabel"
        Me.Label381.Text = "LC"
        Me.Label381.Top = 0.1874999!
        Me.Label381.Width = 0.2076389!
        '
        'Label383
        '
        Me.Label383.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Height = 0.1659722!
        Me.Label383.HyperLink = Nothing
        Me.Label383.Left = 7.291667!
        Me.Label383.Name = "Label383"
        Me.Label383.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label383.Tag = "DetachedLabel"
        Me.Label383.Text = "D"
        Me.Label383.Top = 0.3541667!
        Me.Label383.Width = 0.1659722!
        '
        'Label385
        '
        Me.Label385.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Height = 0.1659722!
        Me.Label385.HyperLink = Nothing
        Me.Label385.Left = 7.458333!
        Me.Label385.Name = "Label385"
        Me.Label385.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label385.Tag = "DetachedLabel"
        Me.Label385.Text = "A"
        Me.Label385.Top = 0.3541667!
        Me.Label385.Width = 0.1659722!
        '
        'Label387
        '
        Me.Label387.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Height = 0.1659722!
        Me.Label387.HyperLink = Nothing
        Me.Label387.Left = 7.625!
        Me.Label387.Name = "Label387"
        Me.Label387.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label387.Tag = "DetachedLabel"
        Me.Label387.Text = "B"
        Me.Label387.Top = 0.3541667!
        Me.Label387.Width = 0.1659722!
        '
        'Label389
        '
        Me.Label389.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Height = 0.1666667!
        Me.Label389.HyperLink = Nothing
        Me.Label389.Left = 7.291667!
        Me.Label389.Name = "Label389"
        Me.Label389.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label389.Tag = "DetachedLabel"
        Me.Label389.Text = "Comidas"
        Me.Label389.Top = 0.1874999!
        Me.Label389.Width = 0.7083333!
        '
        'Label337
        '
        Me.Label337.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label337.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label337.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label337.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label337.Height = 0.3333333!
        Me.Label337.HyperLink = Nothing
        Me.Label337.Left = 4.666667!
        Me.Label337.Name = "Label337"
        Me.Label337.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label337.Tag = "DetachedLabel"
        Me.Label337.Text = "Código de Prog"
        Me.Label337.Top = 0.1874999!
        Me.Label337.Width = 0.4173331!
        '
        'Label329
        '
        Me.Label329.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label329.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label329.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label329.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label329.Height = 0.1666667!
        Me.Label329.HyperLink = Nothing
        Me.Label329.Left = 7.791667!
        Me.Label329.Name = "Label329"
        Me.Label329.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label329.Tag = "DetachedLabel"
        Me.Label329.Text = "C"
        Me.Label329.Top = 0.3541667!
        Me.Label329.Width = 0.2076389!
        '
        'Label429
        '
        Me.Label429.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label429.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label429.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label429.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label429.Height = 0.3326389!
        Me.Label429.HyperLink = Nothing
        Me.Label429.Left = 0!
        Me.Label429.Name = "Label429"
        Me.Label429.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label429.Tag = ""
        Me.Label429.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V"
        Me.Label429.Top = 0.1874999!
        Me.Label429.Width = 0.25!
        '
        'Line2
        '
        Me.Line2.Height = 0.52!
        Me.Line2.Left = 7.99!
        Me.Line2.LineWeight = 4!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0!
        Me.Line2.Width = 0!
        Me.Line2.X1 = 7.99!
        Me.Line2.X2 = 7.99!
        Me.Line2.Y1 = 0.52!
        Me.Line2.Y2 = 0!
        '
        'Line3
        '
        Me.Line3.Height = 0.5200001!
        Me.Line3.Left = 0!
        Me.Line3.LineWeight = 4!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0!
        Me.Line3.Width = 0!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 0!
        Me.Line3.Y1 = 0.5200001!
        Me.Line3.Y2 = 0!
        '
        'Line322
        '
        Me.Line322.Height = 0!
        Me.Line322.Left = 0!
        Me.Line322.LineWeight = 4!
        Me.Line322.Name = "Line322"
        Me.Line322.Tag = ""
        Me.Line322.Top = 0.01!
        Me.Line322.Width = 8.0!
        Me.Line322.X1 = 0!
        Me.Line322.X2 = 8.0!
        Me.Line322.Y1 = 0.01!
        Me.Line322.Y2 = 0.01!
        '
        'ScheduleTypeFooter
        '
        Me.ScheduleTypeFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTotalHours, Me.Line369, Me.lblRateTypeCodes, Me.Line1, Me.Line5, Me.Line7})
        Me.ScheduleTypeFooter.Height = 0.5358417!
        Me.ScheduleTypeFooter.Name = "ScheduleTypeFooter"
        '
        'txtTotalHours
        '
        Me.txtTotalHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalHours.DataField = "TotalHours"
        Me.txtTotalHours.Height = 0.1666667!
        Me.txtTotalHours.Left = 2.833333!
        Me.txtTotalHours.Name = "txtTotalHours"
        Me.txtTotalHours.OutputFormat = resources.GetString("txtTotalHours.OutputFormat")
        Me.txtTotalHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        Me.txtTotalHours.Tag = ""
        Me.txtTotalHours.Text = "TotalHours"
        Me.txtTotalHours.Top = 0!
        Me.txtTotalHours.Width = 0.3333333!
        '
        'Line369
        '
        Me.Line369.Height = 0!
        Me.Line369.Left = 0!
        Me.Line369.LineWeight = 4!
        Me.Line369.Name = "Line369"
        Me.Line369.Tag = ""
        Me.Line369.Top = 0.5!
        Me.Line369.Width = 8.0!
        Me.Line369.X1 = 0!
        Me.Line369.X2 = 8.0!
        Me.Line369.Y1 = 0.5!
        Me.Line369.Y2 = 0.5!
        '
        'lblRateTypeCodes
        '
        Me.lblRateTypeCodes.Height = 0.1666667!
        Me.lblRateTypeCodes.HyperLink = Nothing
        Me.lblRateTypeCodes.Left = 0.04166668!
        Me.lblRateTypeCodes.Name = "lblRateTypeCodes"
        Me.lblRateTypeCodes.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblRateTypeCodes.Tag = "DetachedLabel"
        Me.lblRateTypeCodes.Text = "* Códigos de Tipo de Cuota: Por Hora (H), Diariamente (D), Semanal (W), Mensualmen" &
    "te (M)"
        Me.lblRateTypeCodes.Top = 0.25!
        Me.lblRateTypeCodes.Width = 5.792334!
        '
        'Line1
        '
        Me.Line1.Height = 0.5!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 2!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0!
        Me.Line1.Width = 0!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 0!
        Me.Line1.Y1 = 0!
        Me.Line1.Y2 = 0.5!
        '
        'Line5
        '
        Me.Line5.Height = 0.52!
        Me.Line5.Left = 0!
        Me.Line5.LineWeight = 4!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0!
        Me.Line5.Width = 0!
        Me.Line5.X1 = 0!
        Me.Line5.X2 = 0!
        Me.Line5.Y1 = 0.52!
        Me.Line5.Y2 = 0!
        '
        'Line7
        '
        Me.Line7.Height = 0.5199999!
        Me.Line7.Left = 7.99!
        Me.Line7.LineWeight = 4!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 5.960464E-08!
        Me.Line7.Width = 0!
        Me.Line7.X1 = 7.99!
        Me.Line7.X2 = 7.99!
        Me.Line7.Y1 = 0.52!
        Me.Line7.Y2 = 5.960464E-08!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label242, Me.Label175, Me.txtProviderAddress, Me.Label197, Me.txtProviderPayeeNameLabel, Me.txtProviderPayeeName, Me.txtMemo, Me.txtMemoOverRMR, Me.Label178, Me.txtProviderID, Me.Line180, Me.Line182, Me.txtRegistrationMaterials, Me.lblPaidByAgency, Me.lblPaidByParent, Me.Label206, Me.Label213, Me.Label215, Me.Label216, Me.txtProviderType, Me.Line220, Me.Line225, Me.Label229, Me.Label231, Me.Line241, Me.Label288, Me.txtFeeDate, Me.Line290, Me.txtProviderTypeID, Me.chkAboveRMR, Me.chkNonZeroCoPay, Me.chkEnrolled, Me.chkActual, Me.chkPaidByAgency, Me.chkPaidByParent, Me.chkSiblingDiscount})
        Me.ProviderIDFooter.Height = 1.3646!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'Label242
        '
        Me.Label242.Height = 0.1666667!
        Me.Label242.HyperLink = Nothing
        Me.Label242.Left = 0!
        Me.Label242.Name = "Label242"
        Me.Label242.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label242.Tag = ""
        Me.Label242.Text = "Notas:"
        Me.Label242.Top = 0!
        Me.Label242.Width = 0.4583333!
        '
        'Label175
        '
        Me.Label175.Height = 0.1770833!
        Me.Label175.HyperLink = Nothing
        Me.Label175.Left = 0!
        Me.Label175.Name = "Label175"
        Me.Label175.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label175.Tag = ""
        Me.Label175.Text = "Dirección del Proveedor:"
        Me.Label175.Top = 0.6150833!
        Me.Label175.Width = 7.4375!
        '
        'txtProviderAddress
        '
        Me.txtProviderAddress.DataField = "ProviderAddress"
        Me.txtProviderAddress.Height = 0.15625!
        Me.txtProviderAddress.Left = 1.417!
        Me.txtProviderAddress.Name = "txtProviderAddress"
        Me.txtProviderAddress.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtProviderAddress.Tag = ""
        Me.txtProviderAddress.Text = "ProviderAddress"
        Me.txtProviderAddress.Top = 0.6150833!
        Me.txtProviderAddress.Width = 6.281001!
        '
        'Label197
        '
        Me.Label197.Height = 0.1770833!
        Me.Label197.HyperLink = Nothing
        Me.Label197.Left = 0!
        Me.Label197.Name = "Label197"
        Me.Label197.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label197.Tag = ""
        Me.Label197.Text = "Cuotas para Inscripción y Materiales:"
        Me.Label197.Top = 0.78175!
        Me.Label197.Width = 7.4375!
        '
        'txtProviderPayeeNameLabel
        '
        Me.txtProviderPayeeNameLabel.DataField = "ProviderPayeeLabelSpanish"
        Me.txtProviderPayeeNameLabel.Height = 0.1666667!
        Me.txtProviderPayeeNameLabel.Left = 0!
        Me.txtProviderPayeeNameLabel.Name = "txtProviderPayeeNameLabel"
        Me.txtProviderPayeeNameLabel.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtProviderPayeeNameLabel.Tag = "Source=ParentName"
        Me.txtProviderPayeeNameLabel.Text = "ProviderPayeeLabelSpanish"
        Me.txtProviderPayeeNameLabel.Top = 0.438!
        Me.txtProviderPayeeNameLabel.Width = 1.625!
        '
        'txtProviderPayeeName
        '
        Me.txtProviderPayeeName.DataField = "ProviderPayeeName"
        Me.txtProviderPayeeName.Height = 0.15625!
        Me.txtProviderPayeeName.Left = 1.427!
        Me.txtProviderPayeeName.Name = "txtProviderPayeeName"
        Me.txtProviderPayeeName.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtProviderPayeeName.Tag = "Source=ParentName"
        Me.txtProviderPayeeName.Text = "ProviderPayeeName"
        Me.txtProviderPayeeName.Top = 0.438!
        Me.txtProviderPayeeName.Width = 4.156334!
        '
        'txtMemo
        '
        Me.txtMemo.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemo.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemo.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemo.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemo.DataField = "Memo"
        Me.txtMemo.Height = 0.1666667!
        Me.txtMemo.Left = 0.4583333!
        Me.txtMemo.Name = "txtMemo"
        Me.txtMemo.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtMemo.Tag = ""
        Me.txtMemo.Text = "Memo"
        Me.txtMemo.Top = 0!
        Me.txtMemo.Width = 7.541667!
        '
        'txtMemoOverRMR
        '
        Me.txtMemoOverRMR.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemoOverRMR.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemoOverRMR.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemoOverRMR.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemoOverRMR.DataField = "MemoOverRMR"
        Me.txtMemoOverRMR.Height = 0.1666667!
        Me.txtMemoOverRMR.Left = 0.4583333!
        Me.txtMemoOverRMR.Name = "txtMemoOverRMR"
        Me.txtMemoOverRMR.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtMemoOverRMR.Tag = ""
        Me.txtMemoOverRMR.Text = "MemoOverRMR"
        Me.txtMemoOverRMR.Top = 0!
        Me.txtMemoOverRMR.Width = 7.541667!
        '
        'Label178
        '
        Me.Label178.Height = 0.1770833!
        Me.Label178.HyperLink = Nothing
        Me.Label178.Left = 5.625!
        Me.Label178.Name = "Label178"
        Me.Label178.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label178.Tag = ""
        Me.Label178.Text = "ID del Proveedor:"
        Me.Label178.Top = 0.4484166!
        Me.Label178.Width = 1.84375!
        '
        'txtProviderID
        '
        Me.txtProviderID.DataField = "ProviderID"
        Me.txtProviderID.Height = 0.15625!
        Me.txtProviderID.Left = 6.625!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtProviderID.Tag = ""
        Me.txtProviderID.Text = "ProviderID"
        Me.txtProviderID.Top = 0.448!
        Me.txtProviderID.Width = 1.072917!
        '
        'Line180
        '
        Me.Line180.Height = 0!
        Me.Line180.Left = 1.427!
        Me.Line180.LineWeight = 0!
        Me.Line180.Name = "Line180"
        Me.Line180.Tag = ""
        Me.Line180.Top = 0.605!
        Me.Line180.Width = 4.124583!
        Me.Line180.X1 = 1.427!
        Me.Line180.X2 = 5.551583!
        Me.Line180.Y1 = 0.605!
        Me.Line180.Y2 = 0.605!
        '
        'Line182
        '
        Me.Line182.Height = 0!
        Me.Line182.Left = 1.427!
        Me.Line182.LineWeight = 0!
        Me.Line182.Name = "Line182"
        Me.Line182.Tag = ""
        Me.Line182.Top = 0.7713333!
        Me.Line182.Width = 6.273!
        Me.Line182.X1 = 1.427!
        Me.Line182.X2 = 7.7!
        Me.Line182.Y1 = 0.7713333!
        Me.Line182.Y2 = 0.7713333!
        '
        'txtRegistrationMaterials
        '
        Me.txtRegistrationMaterials.DataField = "FeeAmount"
        Me.txtRegistrationMaterials.Height = 0.15625!
        Me.txtRegistrationMaterials.Left = 2.115!
        Me.txtRegistrationMaterials.Name = "txtRegistrationMaterials"
        Me.txtRegistrationMaterials.OutputFormat = resources.GetString("txtRegistrationMaterials.OutputFormat")
        Me.txtRegistrationMaterials.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtRegistrationMaterials.Tag = ""
        Me.txtRegistrationMaterials.Text = "FeeAmount"
        Me.txtRegistrationMaterials.Top = 0.7820001!
        Me.txtRegistrationMaterials.Width = 0.6146!
        '
        'lblPaidByAgency
        '
        Me.lblPaidByAgency.Height = 0.1770833!
        Me.lblPaidByAgency.HyperLink = Nothing
        Me.lblPaidByAgency.Left = 5.156!
        Me.lblPaidByAgency.Name = "lblPaidByAgency"
        Me.lblPaidByAgency.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblPaidByAgency.Tag = ""
        Me.lblPaidByAgency.Text = "Pagado por la agencia"
        Me.lblPaidByAgency.Top = 0.7820001!
        Me.lblPaidByAgency.Width = 1.302083!
        '
        'lblPaidByParent
        '
        Me.lblPaidByParent.Height = 0.1770833!
        Me.lblPaidByParent.HyperLink = Nothing
        Me.lblPaidByParent.Left = 6.739082!
        Me.lblPaidByParent.Name = "lblPaidByParent"
        Me.lblPaidByParent.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblPaidByParent.Tag = ""
        Me.lblPaidByParent.Text = "Pagado por el padre"
        Me.lblPaidByParent.Top = 0.78225!
        Me.lblPaidByParent.Width = 1.218999!
        '
        'Label206
        '
        Me.Label206.Height = 0.1770833!
        Me.Label206.HyperLink = Nothing
        Me.Label206.Left = 0!
        Me.Label206.Name = "Label206"
        Me.Label206.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label206.Tag = ""
        Me.Label206.Text = "Descuento Fraternal:"
        Me.Label206.Top = 0.9900833!
        Me.Label206.Width = 1.25!
        '
        'Label213
        '
        Me.Label213.Height = 0.15625!
        Me.Label213.HyperLink = Nothing
        Me.Label213.Left = 1.812667!
        Me.Label213.Name = "Label213"
        Me.Label213.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label213.Tag = ""
        Me.Label213.Text = "Cualquier descuento esta incluido en las cuotas anotadas arriba"
        Me.Label213.Top = 0.9796668!
        Me.Label213.Width = 2.947333!
        '
        'Label215
        '
        Me.Label215.Height = 0.1770833!
        Me.Label215.HyperLink = Nothing
        Me.Label215.Left = 1.510583!
        Me.Label215.Name = "Label215"
        Me.Label215.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label215.Tag = ""
        Me.Label215.Text = "Sí"
        Me.Label215.Top = 0.9900833!
        Me.Label215.Width = 0.2604167!
        '
        'Label216
        '
        Me.Label216.Height = 0.1770833!
        Me.Label216.HyperLink = Nothing
        Me.Label216.Left = 0!
        Me.Label216.Name = "Label216"
        Me.Label216.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label216.Tag = ""
        Me.Label216.Text = "Tipo de Cuidado:"
        Me.Label216.Top = 1.177583!
        Me.Label216.Width = 5.604167!
        '
        'txtProviderType
        '
        Me.txtProviderType.DataField = "ProviderType"
        Me.txtProviderType.Height = 0.15625!
        Me.txtProviderType.Left = 1.022!
        Me.txtProviderType.Name = "txtProviderType"
        Me.txtProviderType.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtProviderType.Tag = ""
        Me.txtProviderType.Text = "ProviderType"
        Me.txtProviderType.Top = 1.178!
        Me.txtProviderType.Width = 4.708333!
        '
        'Line220
        '
        Me.Line220.Height = 0!
        Me.Line220.Left = 1.812667!
        Me.Line220.LineWeight = 0!
        Me.Line220.Name = "Line220"
        Me.Line220.Tag = ""
        Me.Line220.Top = 1.135917!
        Me.Line220.Width = 2.937333!
        Me.Line220.X1 = 1.812667!
        Me.Line220.X2 = 4.75!
        Me.Line220.Y1 = 1.135917!
        Me.Line220.Y2 = 1.135917!
        '
        'Line225
        '
        Me.Line225.Height = 0!
        Me.Line225.Left = 2.115!
        Me.Line225.LineWeight = 0!
        Me.Line225.Name = "Line225"
        Me.Line225.Tag = ""
        Me.Line225.Top = 0.9484167!
        Me.Line225.Width = 0.614167!
        Me.Line225.X1 = 2.115!
        Me.Line225.X2 = 2.729167!
        Me.Line225.Y1 = 0.9484167!
        Me.Line225.Y2 = 0.9484167!
        '
        'Label229
        '
        Me.Label229.Height = 0.1770833!
        Me.Label229.HyperLink = Nothing
        Me.Label229.Left = 3.562!
        Me.Label229.Name = "Label229"
        Me.Label229.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label229.Tag = ""
        Me.Label229.Text = "Pague solamente asistencia actual"
        Me.Label229.Top = 0.24!
        Me.Label229.Width = 2.168!
        '
        'Label231
        '
        Me.Label231.Height = 0.1770833!
        Me.Label231.HyperLink = Nothing
        Me.Label231.Left = 0.3229167!
        Me.Label231.Name = "Label231"
        Me.Label231.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label231.Tag = ""
        Me.Label231.Text = "Pague solamente asistencia de matriculación"
        Me.Label231.Top = 0.2400833!
        Me.Label231.Width = 2.761083!
        '
        'Line241
        '
        Me.Line241.Height = 0!
        Me.Line241.Left = 6.615!
        Me.Line241.LineWeight = 0!
        Me.Line241.Name = "Line241"
        Me.Line241.Tag = ""
        Me.Line241.Top = 0.605!
        Me.Line241.Width = 1.083333!
        Me.Line241.X1 = 6.615!
        Me.Line241.X2 = 7.698333!
        Me.Line241.Y1 = 0.605!
        Me.Line241.Y2 = 0.605!
        '
        'Label288
        '
        Me.Label288.Height = 0.1770833!
        Me.Label288.HyperLink = Nothing
        Me.Label288.Left = 2.959!
        Me.Label288.Name = "Label288"
        Me.Label288.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label288.Tag = ""
        Me.Label288.Text = "Fecha del honorario"
        Me.Label288.Top = 0.7820001!
        Me.Label288.Width = 1.249!
        '
        'txtFeeDate
        '
        Me.txtFeeDate.DataField = "FeeDate"
        Me.txtFeeDate.Height = 0.15625!
        Me.txtFeeDate.Left = 4.146!
        Me.txtFeeDate.Name = "txtFeeDate"
        Me.txtFeeDate.OutputFormat = resources.GetString("txtFeeDate.OutputFormat")
        Me.txtFeeDate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtFeeDate.Tag = ""
        Me.txtFeeDate.Text = "FeeDate"
        Me.txtFeeDate.Top = 0.793!
        Me.txtFeeDate.Width = 0.625!
        '
        'Line290
        '
        Me.Line290.Height = 0!
        Me.Line290.Left = 4.146!
        Me.Line290.LineWeight = 0!
        Me.Line290.Name = "Line290"
        Me.Line290.Tag = ""
        Me.Line290.Top = 0.9594167!
        Me.Line290.Width = 0.6245003!
        Me.Line290.X1 = 4.146!
        Me.Line290.X2 = 4.7705!
        Me.Line290.Y1 = 0.9594167!
        Me.Line290.Y2 = 0.9594167!
        '
        'txtProviderTypeID
        '
        Me.txtProviderTypeID.DataField = "ProviderTypeID"
        Me.txtProviderTypeID.Height = 0.15625!
        Me.txtProviderTypeID.Left = 6.583!
        Me.txtProviderTypeID.Name = "txtProviderTypeID"
        Me.txtProviderTypeID.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtProviderTypeID.Tag = ""
        Me.txtProviderTypeID.Text = "ProviderTypeID"
        Me.txtProviderTypeID.Top = 1.167!
        Me.txtProviderTypeID.Visible = False
        Me.txtProviderTypeID.Width = 1.34375!
        '
        'chkAboveRMR
        '
        Me.chkAboveRMR.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAboveRMR.DataField = "AboveRMR"
        Me.chkAboveRMR.Height = 0.167!
        Me.chkAboveRMR.Left = 7.198!
        Me.chkAboveRMR.Name = "chkAboveRMR"
        Me.chkAboveRMR.Style = ""
        Me.chkAboveRMR.Text = ""
        Me.chkAboveRMR.Top = 0.24!
        Me.chkAboveRMR.Visible = False
        Me.chkAboveRMR.Width = 0.2080001!
        '
        'chkNonZeroCoPay
        '
        Me.chkNonZeroCoPay.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkNonZeroCoPay.DataField = "NonZeroCoPay"
        Me.chkNonZeroCoPay.Height = 0.167!
        Me.chkNonZeroCoPay.Left = 7.698!
        Me.chkNonZeroCoPay.Name = "chkNonZeroCoPay"
        Me.chkNonZeroCoPay.Style = ""
        Me.chkNonZeroCoPay.Text = ""
        Me.chkNonZeroCoPay.Top = 0.24!
        Me.chkNonZeroCoPay.Visible = False
        Me.chkNonZeroCoPay.Width = 0.2080001!
        '
        'chkEnrolled
        '
        Me.chkEnrolled.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkEnrolled.DataField = "PayEnrolled"
        Me.chkEnrolled.Height = 0.177!
        Me.chkEnrolled.Left = 0.042!
        Me.chkEnrolled.Name = "chkEnrolled"
        Me.chkEnrolled.Style = ""
        Me.chkEnrolled.Text = ""
        Me.chkEnrolled.Top = 0.24!
        Me.chkEnrolled.Width = 0.2810001!
        '
        'chkActual
        '
        Me.chkActual.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkActual.DataField = "PayActual"
        Me.chkActual.Height = 0.177!
        Me.chkActual.Left = 3.281083!
        Me.chkActual.Name = "chkActual"
        Me.chkActual.Style = ""
        Me.chkActual.Text = ""
        Me.chkActual.Top = 0.2399167!
        Me.chkActual.Width = 0.2810001!
        '
        'chkPaidByAgency
        '
        Me.chkPaidByAgency.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPaidByAgency.DataField = "PaidByAgency"
        Me.chkPaidByAgency.Height = 0.167!
        Me.chkPaidByAgency.Left = 4.875082!
        Me.chkPaidByAgency.Name = "chkPaidByAgency"
        Me.chkPaidByAgency.Style = ""
        Me.chkPaidByAgency.Text = ""
        Me.chkPaidByAgency.Top = 0.79225!
        Me.chkPaidByAgency.Width = 0.2810001!
        '
        'chkPaidByParent
        '
        Me.chkPaidByParent.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPaidByParent.DataField = "PaidByParent"
        Me.chkPaidByParent.Height = 0.167!
        Me.chkPaidByParent.Left = 6.458081!
        Me.chkPaidByParent.Name = "chkPaidByParent"
        Me.chkPaidByParent.Style = ""
        Me.chkPaidByParent.Text = ""
        Me.chkPaidByParent.Top = 0.7922502!
        Me.chkPaidByParent.Width = 0.2810001!
        '
        'chkSiblingDiscount
        '
        Me.chkSiblingDiscount.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkSiblingDiscount.DataField = "SiblingDiscount"
        Me.chkSiblingDiscount.Height = 0.177!
        Me.chkSiblingDiscount.Left = 1.229!
        Me.chkSiblingDiscount.Name = "chkSiblingDiscount"
        Me.chkSiblingDiscount.Style = ""
        Me.chkSiblingDiscount.Text = ""
        Me.chkSiblingDiscount.Top = 0.9900001!
        Me.chkSiblingDiscount.Width = 0.2810001!
        '
        'ScheduleIDHeader
        '
        Me.ScheduleIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPartTimeFee, Me.Label451, Me.Label449, Me.txtFullTimeFee, Me.txtAddress1, Me.lblAgreementNontransferrable, Me.lblAgreementRedeemable, Me.Label127, Me.Label32, Me.Label33, Me.txtParentName, Me.txtChildName, Me.Label128, Me.txtChildID, Me.Label130, Me.txtChildDOB, Me.Label132, Me.txtAge, Me.Label134, Me.txtFamilyID, Me.Label136, Me.txtStartDate, Me.txtStopDate, Me.lblStopDate, Me.lblCertificateRedeemable, Me.Line143, Me.Line144, Me.Line145, Me.Line146, Me.Line147, Me.Line148, Me.Line149, Me.lblCertificateNontransferrable, Me.txtSchedule, Me.lblScheduleID, Me.lnScheduleID, Me.Label452, Me.Line453, Me.Line454, Me.lnStopDate, Me.Line150, Me.FeeRateType})
        Me.ScheduleIDHeader.DataField = "ScheduleID"
        Me.ScheduleIDHeader.Height = 1.75!
        Me.ScheduleIDHeader.Name = "ScheduleIDHeader"
        '
        'txtPartTimeFee
        '
        Me.txtPartTimeFee.DataField = "PartTimeFee"
        Me.txtPartTimeFee.Height = 0.1666667!
        Me.txtPartTimeFee.Left = 4.584!
        Me.txtPartTimeFee.Name = "txtPartTimeFee"
        Me.txtPartTimeFee.OutputFormat = resources.GetString("txtPartTimeFee.OutputFormat")
        Me.txtPartTimeFee.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtPartTimeFee.Tag = ""
        Me.txtPartTimeFee.Text = "PartTimeFee"
        Me.txtPartTimeFee.Top = 1.218!
        Me.txtPartTimeFee.Width = 0.5!
        '
        'Label451
        '
        Me.Label451.Height = 0.1666667!
        Me.Label451.HyperLink = Nothing
        Me.Label451.Left = 3.625!
        Me.Label451.Name = "Label451"
        Me.Label451.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label451.Tag = ""
        Me.Label451.Text = "Tiempo Parcial:"
        Me.Label451.Top = 1.218417!
        Me.Label451.Width = 0.927!
        '
        'Label449
        '
        Me.Label449.Height = 0.1666667!
        Me.Label449.HyperLink = Nothing
        Me.Label449.Left = 1.156!
        Me.Label449.Name = "Label449"
        Me.Label449.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label449.Tag = ""
        Me.Label449.Text = "Tiempo Completo:"
        Me.Label449.Top = 1.218417!
        Me.Label449.Width = 1.104!
        '
        'txtFullTimeFee
        '
        Me.txtFullTimeFee.DataField = "FullTimeFee"
        Me.txtFullTimeFee.Height = 0.1666667!
        Me.txtFullTimeFee.Left = 3.001!
        Me.txtFullTimeFee.Name = "txtFullTimeFee"
        Me.txtFullTimeFee.OutputFormat = resources.GetString("txtFullTimeFee.OutputFormat")
        Me.txtFullTimeFee.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtFullTimeFee.Tag = ""
        Me.txtFullTimeFee.Text = "FullTimeFee"
        Me.txtFullTimeFee.Top = 1.218417!
        Me.txtFullTimeFee.Width = 0.5!
        '
        'txtAddress1
        '
        Me.txtAddress1.DataField = "ParentAddress"
        Me.txtAddress1.Height = 0.15625!
        Me.txtAddress1.Left = 1.187!
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtAddress1.Tag = "Source=ParentAddress"
        Me.txtAddress1.Text = "ParentAddress"
        Me.txtAddress1.Top = 1.062!
        Me.txtAddress1.Width = 6.375!
        '
        'lblAgreementNontransferrable
        '
        Me.lblAgreementNontransferrable.Height = 0.1666667!
        Me.lblAgreementNontransferrable.HyperLink = Nothing
        Me.lblAgreementNontransferrable.Left = 0!
        Me.lblAgreementNontransferrable.Name = "lblAgreementNontransferrable"
        Me.lblAgreementNontransferrable.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "1"
        Me.lblAgreementNontransferrable.Tag = ""
        Me.lblAgreementNontransferrable.Text = "Este acuerdo no es transferible"
        Me.lblAgreementNontransferrable.Top = 0.55175!
        Me.lblAgreementNontransferrable.Width = 3.375!
        '
        'lblAgreementRedeemable
        '
        Me.lblAgreementRedeemable.Height = 0.2916666!
        Me.lblAgreementRedeemable.HyperLink = Nothing
        Me.lblAgreementRedeemable.Left = 0!
        Me.lblAgreementRedeemable.Name = "lblAgreementRedeemable"
        Me.lblAgreementRedeemable.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblAgreementRedeemable.Tag = ""
        Me.lblAgreementRedeemable.Text = "Este acuerdo es redimible para los servicios de cuidado de niños solamente para e" &
    "l tiempo indicado y para el niño(s) anotados en este certificado."
        Me.lblAgreementRedeemable.Top = 0.2603334!
        Me.lblAgreementRedeemable.Width = 7.458333!
        '
        'Label127
        '
        Me.Label127.Height = 0.1770833!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 0!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label127.Tag = ""
        Me.Label127.Text = "Nombre del Niño:"
        Me.Label127.Top = 0.708!
        Me.Label127.Width = 3.5625!
        '
        'Label32
        '
        Me.Label32.Height = 0.1770833!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label32.Tag = ""
        Me.Label32.Text = "Nombre del Padre:"
        Me.Label32.Top = 0.8850832!
        Me.Label32.Width = 5.604167!
        '
        'Label33
        '
        Me.Label33.Height = 0.1666667!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space: " &
    "nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.Label33.Tag = ""
        Me.Label33.Text = "Dirección del Padre:"
        Me.Label33.Top = 1.05175!
        Me.Label33.Width = 7.4375!
        '
        'txtParentName
        '
        Me.txtParentName.DataField = "FamilyName"
        Me.txtParentName.Height = 0.15625!
        Me.txtParentName.Left = 1.146!
        Me.txtParentName.Name = "txtParentName"
        Me.txtParentName.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtParentName.Tag = "Source=ParentName"
        Me.txtParentName.Text = "FamilyName"
        Me.txtParentName.Top = 0.8850832!
        Me.txtParentName.Width = 4.437333!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1458333!
        Me.txtChildName.Left = 1.042!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.7184167!
        Me.txtChildName.Width = 2.499667!
        '
        'Label128
        '
        Me.Label128.Height = 0.1770833!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 3.584!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label128.Tag = ""
        Me.Label128.Text = "ID del Niño:"
        Me.Label128.Top = 0.698!
        Me.Label128.Width = 1.353167!
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1458333!
        Me.txtChildID.Left = 4.322584!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0.7084167!
        Me.txtChildID.Width = 0.6145833!
        '
        'Label130
        '
        Me.Label130.Height = 0.1770833!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 4.958!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label130.Tag = ""
        Me.Label130.Text = "FDN:"
        Me.Label130.Top = 0.698!
        Me.Label130.Width = 1.229167!
        '
        'txtChildDOB
        '
        Me.txtChildDOB.DataField = "BirthDate"
        Me.txtChildDOB.Height = 0.1458333!
        Me.txtChildDOB.Left = 5.343417!
        Me.txtChildDOB.Name = "txtChildDOB"
        Me.txtChildDOB.OutputFormat = resources.GetString("txtChildDOB.OutputFormat")
        Me.txtChildDOB.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtChildDOB.Tag = ""
        Me.txtChildDOB.Text = "BirthDate"
        Me.txtChildDOB.Top = 0.7084167!
        Me.txtChildDOB.Width = 0.8229167!
        '
        'Label132
        '
        Me.Label132.Height = 0.1770833!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 6.249668!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label132.Tag = ""
        Me.Label132.Text = "Edad:"
        Me.Label132.Top = 0.698!
        Me.Label132.Width = 1.3125!
        '
        'txtAge
        '
        Me.txtAge.DataField = "ChildAge"
        Me.txtAge.Height = 0.1458333!
        Me.txtAge.Left = 6.624667!
        Me.txtAge.Name = "txtAge"
        Me.txtAge.OutputFormat = resources.GetString("txtAge.OutputFormat")
        Me.txtAge.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtAge.Tag = ""
        Me.txtAge.Text = "ChildAge"
        Me.txtAge.Top = 0.7084167!
        Me.txtAge.Width = 0.90625!
        '
        'Label134
        '
        Me.Label134.Height = 0.1666667!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 5.625!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label134.Tag = ""
        Me.Label134.Text = "ID del Familia:"
        Me.Label134.Top = 0.8850832!
        Me.Label134.Width = 0.9579997!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.15625!
        Me.txtFamilyID.Left = 6.479!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.8850001!
        Me.txtFamilyID.Width = 1.072917!
        '
        'Label136
        '
        Me.Label136.Height = 0.1666667!
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = 0!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label136.Tag = ""
        Me.Label136.Text = "Fecha de Efectividad:   Comenzando:"
        Me.Label136.Top = 1.468417!
        Me.Label136.Width = 2.167!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StartDate"
        Me.txtStartDate.Height = 0.1663332!
        Me.txtStartDate.Left = 2.167!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.OutputFormat = resources.GetString("txtStartDate.OutputFormat")
        Me.txtStartDate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StartDate"
        Me.txtStartDate.Top = 1.468417!
        Me.txtStartDate.Width = 2.135083!
        '
        'txtStopDate
        '
        Me.txtStopDate.DataField = "StopDate"
        Me.txtStopDate.Height = 0.1666667!
        Me.txtStopDate.Left = 5.188!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.OutputFormat = resources.GetString("txtStopDate.OutputFormat")
        Me.txtStopDate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtStopDate.Tag = ""
        Me.txtStopDate.Text = "StopDate"
        Me.txtStopDate.Top = 1.468!
        Me.txtStopDate.Width = 2.3745!
        '
        'lblStopDate
        '
        Me.lblStopDate.Height = 0.1666667!
        Me.lblStopDate.HyperLink = Nothing
        Me.lblStopDate.Left = 4.416667!
        Me.lblStopDate.Name = "lblStopDate"
        Me.lblStopDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.lblStopDate.Tag = ""
        Me.lblStopDate.Text = "Terminando:"
        Me.lblStopDate.Top = 1.468417!
        Me.lblStopDate.Width = 0.771333!
        '
        'lblCertificateRedeemable
        '
        Me.lblCertificateRedeemable.Height = 0.2916666!
        Me.lblCertificateRedeemable.HyperLink = Nothing
        Me.lblCertificateRedeemable.Left = 0!
        Me.lblCertificateRedeemable.Name = "lblCertificateRedeemable"
        Me.lblCertificateRedeemable.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblCertificateRedeemable.Tag = ""
        Me.lblCertificateRedeemable.Text = "Este certificado es redimible para los servicios de cuidado de niños solamente pa" &
    "ra el tiempo indicado y para el niño(s) anotados en este certificado."
        Me.lblCertificateRedeemable.Top = 0.2603334!
        Me.lblCertificateRedeemable.Width = 7.458333!
        '
        'Line143
        '
        Me.Line143.Height = 0!
        Me.Line143.Left = 1.042!
        Me.Line143.LineWeight = 0!
        Me.Line143.Name = "Line143"
        Me.Line143.Tag = ""
        Me.Line143.Top = 0.8746667!
        Me.Line143.Width = 2.5205!
        Me.Line143.X1 = 1.042!
        Me.Line143.X2 = 3.5625!
        Me.Line143.Y1 = 0.8746667!
        Me.Line143.Y2 = 0.8746667!
        '
        'Line144
        '
        Me.Line144.Height = 0!
        Me.Line144.Left = 4.353834!
        Me.Line144.LineWeight = 0!
        Me.Line144.Name = "Line144"
        Me.Line144.Tag = ""
        Me.Line144.Top = 0.8646667!
        Me.Line144.Width = 0.59375!
        Me.Line144.X1 = 4.353834!
        Me.Line144.X2 = 4.947584!
        Me.Line144.Y1 = 0.8646667!
        Me.Line144.Y2 = 0.8646667!
        '
        'Line145
        '
        Me.Line145.Height = 0!
        Me.Line145.Left = 5.343417!
        Me.Line145.LineWeight = 0!
        Me.Line145.Name = "Line145"
        Me.Line145.Tag = ""
        Me.Line145.Top = 0.8646667!
        Me.Line145.Width = 0.833333!
        Me.Line145.X1 = 5.343417!
        Me.Line145.X2 = 6.17675!
        Me.Line145.Y1 = 0.8646667!
        Me.Line145.Y2 = 0.8646667!
        '
        'Line146
        '
        Me.Line146.Height = 0!
        Me.Line146.Left = 6.6455!
        Me.Line146.LineWeight = 0!
        Me.Line146.Name = "Line146"
        Me.Line146.Tag = ""
        Me.Line146.Top = 0.8646667!
        Me.Line146.Width = 0.916667!
        Me.Line146.X1 = 6.6455!
        Me.Line146.X2 = 7.562167!
        Me.Line146.Y1 = 0.8646667!
        Me.Line146.Y2 = 0.8646667!
        '
        'Line147
        '
        Me.Line147.Height = 0!
        Me.Line147.Left = 1.146!
        Me.Line147.LineWeight = 0!
        Me.Line147.Name = "Line147"
        Me.Line147.Tag = ""
        Me.Line147.Top = 1.041333!
        Me.Line147.Width = 4.436639!
        Me.Line147.X1 = 1.146!
        Me.Line147.X2 = 5.582639!
        Me.Line147.Y1 = 1.041333!
        Me.Line147.Y2 = 1.041333!
        '
        'Line148
        '
        Me.Line148.Height = 0!
        Me.Line148.Left = 6.479!
        Me.Line148.LineWeight = 0!
        Me.Line148.Name = "Line148"
        Me.Line148.Tag = ""
        Me.Line148.Top = 1.04125!
        Me.Line148.Width = 1.083334!
        Me.Line148.X1 = 6.479!
        Me.Line148.X2 = 7.562334!
        Me.Line148.Y1 = 1.04125!
        Me.Line148.Y2 = 1.04125!
        '
        'Line149
        '
        Me.Line149.Height = 0!
        Me.Line149.Left = 1.145333!
        Me.Line149.LineWeight = 0!
        Me.Line149.Name = "Line149"
        Me.Line149.Tag = ""
        Me.Line149.Top = 1.21825!
        Me.Line149.Width = 6.416667!
        Me.Line149.X1 = 1.145333!
        Me.Line149.X2 = 7.562!
        Me.Line149.Y1 = 1.21825!
        Me.Line149.Y2 = 1.21825!
        '
        'lblCertificateNontransferrable
        '
        Me.lblCertificateNontransferrable.Height = 0.1666667!
        Me.lblCertificateNontransferrable.HyperLink = Nothing
        Me.lblCertificateNontransferrable.Left = 0!
        Me.lblCertificateNontransferrable.Name = "lblCertificateNontransferrable"
        Me.lblCertificateNontransferrable.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "1"
        Me.lblCertificateNontransferrable.Tag = ""
        Me.lblCertificateNontransferrable.Text = "Este certificado no es transferible"
        Me.lblCertificateNontransferrable.Top = 0.55175!
        Me.lblCertificateNontransferrable.Width = 3.375!
        '
        'txtSchedule
        '
        Me.txtSchedule.DataField = "ScheduleID"
        Me.txtSchedule.Height = 0.1666667!
        Me.txtSchedule.Left = 0.875!
        Me.txtSchedule.Name = "txtSchedule"
        Me.txtSchedule.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtSchedule.Tag = ""
        Me.txtSchedule.Text = "ScheduleID"
        Me.txtSchedule.Top = 0.052!
        Me.txtSchedule.Width = 0.5416667!
        '
        'lblScheduleID
        '
        Me.lblScheduleID.Height = 0.1875!
        Me.lblScheduleID.HyperLink = Nothing
        Me.lblScheduleID.Left = 0!
        Me.lblScheduleID.Name = "lblScheduleID"
        Me.lblScheduleID.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.lblScheduleID.Tag = ""
        Me.lblScheduleID.Text = "ID del Horario:"
        Me.lblScheduleID.Top = 0.052!
        Me.lblScheduleID.Width = 0.8750001!
        '
        'lnScheduleID
        '
        Me.lnScheduleID.Height = 0!
        Me.lnScheduleID.Left = 0.875!
        Me.lnScheduleID.LineWeight = 0!
        Me.lnScheduleID.Name = "lnScheduleID"
        Me.lnScheduleID.Tag = ""
        Me.lnScheduleID.Top = 0.2290834!
        Me.lnScheduleID.Width = 0.552083!
        Me.lnScheduleID.X1 = 0.875!
        Me.lnScheduleID.X2 = 1.427083!
        Me.lnScheduleID.Y1 = 0.2290834!
        Me.lnScheduleID.Y2 = 0.2290834!
        '
        'Label452
        '
        Me.Label452.Height = 0.1666667!
        Me.Label452.HyperLink = Nothing
        Me.Label452.Left = 0!
        Me.Label452.Name = "Label452"
        Me.Label452.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label452.Tag = ""
        Me.Label452.Text = "Cuotas Familiares:"
        Me.Label452.Top = 1.218417!
        Me.Label452.Width = 1.25!
        '
        'Line453
        '
        Me.Line453.Height = 0!
        Me.Line453.Left = 2.939!
        Me.Line453.LineWeight = 0!
        Me.Line453.Name = "Line453"
        Me.Line453.Tag = ""
        Me.Line453.Top = 1.384666!
        Me.Line453.Width = 0.5!
        Me.Line453.X1 = 2.939!
        Me.Line453.X2 = 3.439!
        Me.Line453.Y1 = 1.384666!
        Me.Line453.Y2 = 1.384666!
        '
        'Line454
        '
        Me.Line454.Height = 0!
        Me.Line454.Left = 4.522!
        Me.Line454.LineWeight = 0!
        Me.Line454.Name = "Line454"
        Me.Line454.Tag = ""
        Me.Line454.Top = 1.384249!
        Me.Line454.Width = 0.5!
        Me.Line454.X1 = 4.522!
        Me.Line454.X2 = 5.022!
        Me.Line454.Y1 = 1.384249!
        Me.Line454.Y2 = 1.384249!
        '
        'lnStopDate
        '
        Me.lnStopDate.Height = 0!
        Me.lnStopDate.Left = 5.188!
        Me.lnStopDate.LineWeight = 0!
        Me.lnStopDate.Name = "lnStopDate"
        Me.lnStopDate.Tag = ""
        Me.lnStopDate.Top = 1.635!
        Me.lnStopDate.Width = 2.374666!
        Me.lnStopDate.X1 = 5.188!
        Me.lnStopDate.X2 = 7.562666!
        Me.lnStopDate.Y1 = 1.635!
        Me.lnStopDate.Y2 = 1.635!
        '
        'Line150
        '
        Me.Line150.Height = 0!
        Me.Line150.Left = 2.167!
        Me.Line150.LineWeight = 0!
        Me.Line150.Name = "Line150"
        Me.Line150.Tag = ""
        Me.Line150.Top = 1.63475!
        Me.Line150.Width = 2.124333!
        Me.Line150.X1 = 2.167!
        Me.Line150.X2 = 4.291333!
        Me.Line150.Y1 = 1.63475!
        Me.Line150.Y2 = 1.63475!
        '
        'FeeRateType
        '
        Me.FeeRateType.DataField = "FeeRateType"
        Me.FeeRateType.Height = 0.1666667!
        Me.FeeRateType.HyperLink = Nothing
        Me.FeeRateType.Left = 2.26!
        Me.FeeRateType.Name = "FeeRateType"
        Me.FeeRateType.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.FeeRateType.Tag = ""
        Me.FeeRateType.Text = "FeeRateType"
        Me.FeeRateType.Top = 1.218!
        Me.FeeRateType.Width = 0.7079999!
        '
        'ScheduleIDFooter
        '
        Me.ScheduleIDFooter.Height = 0!
        Me.ScheduleIDFooter.Name = "ScheduleIDFooter"
        '
        'LogoImage
        '
        Me.LogoImage.Height = 1.125!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0!
        Me.LogoImage.Width = 1.407!
        '
        'CertificateAmendmentReport_Bananas_Spanish
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportDesigner\Documents\CAREReport" &
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCertificate_Default]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.010416!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.ScheduleTypeHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ScheduleTypeFooter)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
                "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
                "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtNoDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRateBook, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDinner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSeverelyHandicapped, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEvening, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSaturday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVariable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDailyHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeeklyHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFTRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPTRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFTCoPay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPTCoPay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleDetailID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSunday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMonday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTuesday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkWednesday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkThursday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFriday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkWeekend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSpecialNeeds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkExceptionalNeeds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBreakfast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLunch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSnack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label446, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBarcode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAgreement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCertificate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCSZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhoneExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label325, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label352, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label353, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label354, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label328, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label330, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label331, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label333, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label335, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label341, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label342, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label343, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label344, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label346, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label371, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label373, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label375, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label377, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label379, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label381, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label385, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label387, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label389, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label337, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label329, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label429, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRateTypeCodes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderPayeeNameLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderPayeeName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMemoOverRMR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegistrationMaterials, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPaidByAgency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPaidByParent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label216, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label229, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderTypeID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAboveRMR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNonZeroCoPay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEnrolled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPaidByAgency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPaidByParent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSiblingDiscount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label451, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label449, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAgreementNontransferrable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAgreementRedeemable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildDOB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCertificateRedeemable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCertificateNontransferrable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblScheduleID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label452, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FeeRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class

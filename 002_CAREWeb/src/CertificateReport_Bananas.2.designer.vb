Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports System.ComponentModel

Public Partial Class CertificateReport_Bananas
    Inherits GrapeCity.ActiveReports.SectionReport

    <DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CertificateReport_Bananas))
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
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblAgreement = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyAddress1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyCSZ = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhoneExtension = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblCertificate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line263 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtSpecialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label125 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line153 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ScheduleTypeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtScheduleType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Label325 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label327 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label305 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label303 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label326 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Line322 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Label352 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label353 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label354 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label328 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label330 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label331 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label333 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label335 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label341 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label342 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label343 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label344 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label345 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label346 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label371 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label373 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label375 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label377 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label379 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label381 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label383 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label385 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label387 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label389 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label337 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label329 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label429 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ScheduleTypeFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtTotalHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Line369 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblRateTypeCodes = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Label242 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderPayeeName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMemo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMemoOverRMR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Label175 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Label178 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Line180 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line182 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Label197 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRegistrationMaterials = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        lblPaidByAgency = New GrapeCity.ActiveReports.SectionReportModel.Label()
        lblPaidByParent = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label206 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label213 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label215 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label216 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Line220 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line225 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Label229 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label231 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Line241 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Label288 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFeeDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Line290 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtProviderTypeID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderPayeeNameLabel = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.chkAboveRMR = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkNonZeroCoPay = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkEnrolled = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkActual = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkPaidByAgency = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkPaidByParent = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkSiblingDiscount = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.ScheduleIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Label127 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAddress1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Label128 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Label130 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildDOB = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Label132 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAge = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Label134 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Label136 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        lblStopDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        lblCertificateRedeemable = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Line143 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line144 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line145 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line146 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line147 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line148 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line149 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        lblCertificateNontransferrable = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSchedule = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        lblScheduleID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        lnScheduleID = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtFullTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPartTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Label452 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Line453 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line454 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Label449 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label451 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        lblAgreementRedeemable = New GrapeCity.ActiveReports.SectionReportModel.Label()
        lblAgreementNontransferrable = New GrapeCity.ActiveReports.SectionReportModel.Label()
        lnStopDate = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line150 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.FeeRateType = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ScheduleIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Label446 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtBarcode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.subText = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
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
        CType(Me.lblAgreement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCSZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhoneExtension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCertificate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduleType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label325, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label327, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label305, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label303, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label326, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label352, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label353, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label354, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label328, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label330, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label331, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label333, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label335, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label341, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label342, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label343, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label344, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label346, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label371, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label373, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label375, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label377, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label379, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label381, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label383, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label385, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label387, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label389, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label337, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label329, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label429, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRateTypeCodes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderPayeeName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMemoOverRMR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegistrationMaterials, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lblPaidByAgency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lblPaidByParent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label288, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderTypeID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderPayeeNameLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAboveRMR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNonZeroCoPay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEnrolled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPaidByAgency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPaidByParent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSiblingDiscount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildDOB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lblStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lblCertificateRedeemable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lblCertificateNontransferrable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lblScheduleID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label452, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label449, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label451, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lblAgreementRedeemable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lblAgreementNontransferrable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FeeRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label446, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBarcode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNoDetail, Me.chkRateBook, Me.chkDinner, Me.chkSeverelyHandicapped, Me.chkEvening, Me.chkSaturday, Me.chkVariable, Me.txtRateType, Me.txtStartTime, Me.txtStopTime, Me.txtDailyHours, Me.txtWeeklyHours, Me.txtFTRate, Me.txtPTRate, Me.txtFTCoPay, Me.txtPTCoPay, Me.txtProgramCode, Me.txtScheduleDetailID, Me.chkSunday, Me.chkMonday, Me.chkTuesday, Me.chkWednesday, Me.chkThursday, Me.chkFriday, Me.chkWeekend, Me.chkSpecialNeeds, Me.chkExceptionalNeeds, Me.chkBreakfast, Me.chkLunch, Me.chkSnack, Me.Line319, Me.Line6, Me.Line7})
        Me.Detail.Height = 0.2229819!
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
        Me.chkDinner.Width = 0.2079997!
        '
        'chkSeverelyHandicapped
        '
        Me.chkSeverelyHandicapped.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkSeverelyHandicapped.DataField = "SeverelyHandicapped"
        Me.chkSeverelyHandicapped.Height = 0.167!
        Me.chkSeverelyHandicapped.Left = 3.999!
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
        Me.txtRateType.Left = 4.208333!
        Me.txtRateType.Name = "txtRateType"
        Me.txtRateType.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtRateType.Tag = ""
        Me.txtRateType.Text = "RateType"
        Me.txtRateType.Top = 0!
        Me.txtRateType.Width = 0.4583333!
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
        Me.txtDailyHours.Width = 0.3333333!
        '
        'txtWeeklyHours
        '
        Me.txtWeeklyHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWeeklyHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWeeklyHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWeeklyHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWeeklyHours.DataField = "WeeklyHours"
        Me.txtWeeklyHours.Height = 0.1666667!
        Me.txtWeeklyHours.Left = 2.833333!
        Me.txtWeeklyHours.Name = "txtWeeklyHours"
        Me.txtWeeklyHours.OutputFormat = resources.GetString("txtWeeklyHours.OutputFormat")
        Me.txtWeeklyHours.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        Me.txtWeeklyHours.Tag = ""
        Me.txtWeeklyHours.Text = "WeeklyHours"
        Me.txtWeeklyHours.Top = 0!
        Me.txtWeeklyHours.Width = 0.3333333!
        '
        'txtFTRate
        '
        Me.txtFTRate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFTRate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFTRate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFTRate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFTRate.DataField = "FullTimeRate"
        Me.txtFTRate.Height = 0.1666667!
        Me.txtFTRate.Left = 5.041667!
        Me.txtFTRate.Name = "txtFTRate"
        Me.txtFTRate.OutputFormat = resources.GetString("txtFTRate.OutputFormat")
        Me.txtFTRate.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        Me.txtFTRate.Tag = ""
        Me.txtFTRate.Text = "FullTimeRate"
        Me.txtFTRate.Top = 0!
        Me.txtFTRate.Width = 0.5416667!
        '
        'txtPTRate
        '
        Me.txtPTRate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPTRate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPTRate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPTRate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPTRate.DataField = "PartTimeRate"
        Me.txtPTRate.Height = 0.1666667!
        Me.txtPTRate.Left = 5.583333!
        Me.txtPTRate.Name = "txtPTRate"
        Me.txtPTRate.OutputFormat = resources.GetString("txtPTRate.OutputFormat")
        Me.txtPTRate.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        Me.txtPTRate.Tag = ""
        Me.txtPTRate.Text = "PartTimeRate"
        Me.txtPTRate.Top = 0!
        Me.txtPTRate.Width = 0.5416667!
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
        Me.txtProgramCode.Width = 0.375!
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
        Me.chkExceptionalNeeds.Width = 0.2080001!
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
        Me.Line6.Left = 8!
        Me.Line6.LineWeight = 4!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0!
        Me.Line6.Width = 0.000333786!
        Me.Line6.X1 = 8!
        Me.Line6.X2 = 8.000334!
        Me.Line6.Y1 = 0.2264541!
        Me.Line6.Y2 = 0!
        '
        'Line7
        '
        Me.Line7.Height = 0.2264541!
        Me.Line7.Left = 0!
        Me.Line7.LineWeight = 4!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = -7.450581E-09!
        Me.Line7.Width = 0.000333786!
        Me.Line7.X1 = 0!
        Me.Line7.X2 = 0.000333786!
        Me.Line7.Y1 = 0.2264541!
        Me.Line7.Y2 = -7.450581E-09!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblAgreement, Me.txtAgencyName, Me.txtAgencyAddress1, Me.txtAgencyCSZ, Me.txtAgencyPhoneExtension, Me.lblCertificate, Me.Line263, Me.txtSpecialist, Label125, Me.Line153, Me.LogoImage})
        Me.ReportHeader.Height = 1.625!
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
        Me.lblAgreement.Text = "CHILD CARE AGREEMENT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblAgreement.Top = 1.375!
        Me.lblAgreement.Width = 8!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.2916667!
        Me.txtAgencyName.Left = 0!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0!
        Me.txtAgencyName.Width = 8!
        '
        'txtAgencyAddress1
        '
        Me.txtAgencyAddress1.DataField = "Address1"
        Me.txtAgencyAddress1.Height = 0.2916667!
        Me.txtAgencyAddress1.Left = 0!
        Me.txtAgencyAddress1.Name = "txtAgencyAddress1"
        Me.txtAgencyAddress1.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtAgencyAddress1.Tag = ""
        Me.txtAgencyAddress1.Text = "Address1"
        Me.txtAgencyAddress1.Top = 0.2916667!
        Me.txtAgencyAddress1.Width = 8!
        '
        'txtAgencyCSZ
        '
        Me.txtAgencyCSZ.DataField = "AgencyCSZ"
        Me.txtAgencyCSZ.Height = 0.2916667!
        Me.txtAgencyCSZ.Left = 0!
        Me.txtAgencyCSZ.Name = "txtAgencyCSZ"
        Me.txtAgencyCSZ.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtAgencyCSZ.Tag = ""
        Me.txtAgencyCSZ.Text = "AgencyCSZ"
        Me.txtAgencyCSZ.Top = 0.5833333!
        Me.txtAgencyCSZ.Width = 8!
        '
        'txtAgencyPhoneExtension
        '
        Me.txtAgencyPhoneExtension.DataField = "AgencyPhoneExtension"
        Me.txtAgencyPhoneExtension.Height = 0.25!
        Me.txtAgencyPhoneExtension.Left = 0!
        Me.txtAgencyPhoneExtension.Name = "txtAgencyPhoneExtension"
        Me.txtAgencyPhoneExtension.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtAgencyPhoneExtension.Tag = ""
        Me.txtAgencyPhoneExtension.Text = "AgencyPhoneExtension"
        Me.txtAgencyPhoneExtension.Top = 0.875!
        Me.txtAgencyPhoneExtension.Width = 8!
        '
        'lblCertificate
        '
        Me.lblCertificate.Height = 0.25!
        Me.lblCertificate.HyperLink = Nothing
        Me.lblCertificate.Left = 0!
        Me.lblCertificate.Name = "lblCertificate"
        Me.lblCertificate.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: center"
        Me.lblCertificate.Tag = ""
        Me.lblCertificate.Text = "CHILD CARE CONTRACT/CERTIFICATE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "
        Me.lblCertificate.Top = 1.375!
        Me.lblCertificate.Width = 8!
        '
        'Line263
        '
        Me.Line263.Height = 0!
        Me.Line263.Left = 0!
        Me.Line263.LineWeight = 3!
        Me.Line263.Name = "Line263"
        Me.Line263.Tag = ""
        Me.Line263.Top = 1.333!
        Me.Line263.Width = 8.0!
        Me.Line263.X1 = 0!
        Me.Line263.X2 = 8.0!
        Me.Line263.Y1 = 1.333!
        Me.Line263.Y2 = 1.333!
        '
        'txtSpecialist
        '
        Me.txtSpecialist.DataField = "SpecialistName"
        Me.txtSpecialist.Height = 0.15625!
        Me.txtSpecialist.Left = 6.083!
        Me.txtSpecialist.Name = "txtSpecialist"
        Me.txtSpecialist.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtSpecialist.Tag = ""
        Me.txtSpecialist.Text = "SpecialistName"
        Me.txtSpecialist.Top = 1.125!
        Me.txtSpecialist.Width = 1.541667!
        '
        'Label125
        '
        Label125.Height = 0.15625!
        Label125.HyperLink = Nothing
        Label125.Left = 5.5!
        Label125.Name = "Label125"
        Label125.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Label125.Tag = ""
        Label125.Text = "Specialist:"
        Label125.Top = 1.125!
        Label125.Width = 0.5416667!
        '
        'Line153
        '
        Me.Line153.Height = 0!
        Me.Line153.Left = 6.073!
        Me.Line153.LineWeight = 0!
        Me.Line153.Name = "Line153"
        Me.Line153.Tag = ""
        Me.Line153.Top = 1.281!
        Me.Line153.Width = 1.552083!
        Me.Line153.X1 = 6.073!
        Me.Line153.X2 = 7.625083!
        Me.Line153.Y1 = 1.281!
        Me.Line153.Y2 = 1.281!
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
        'ReportFooter
        '
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'ScheduleTypeHeader
        '
        Me.ScheduleTypeHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtScheduleType, Label325, Label327, Label305, Label303, Label326, Line322, Label352, Label353, Label354, Label328, Label330, Label331, Label333, Label335, Label341, Label342, Label343, Label344, Label345, Label346, Label371, Label373, Label375, Label377, Label379, Label381, Label383, Label385, Label387, Label389, Label337, Label329, Label429, Line3, Line5})
        Me.ScheduleTypeHeader.DataField = "ScheduleType"
        Me.ScheduleTypeHeader.Height = 0.5238542!
        Me.ScheduleTypeHeader.Name = "ScheduleTypeHeader"
        '
        'txtScheduleType
        '
        Me.txtScheduleType.DataField = "ScheduleType"
        Me.txtScheduleType.Height = 0.1666667!
        Me.txtScheduleType.Left = 0!
        Me.txtScheduleType.Name = "txtScheduleType"
        Me.txtScheduleType.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: bold; text-" &
    "align: center"
        Me.txtScheduleType.Tag = ""
        Me.txtScheduleType.Text = "ScheduleType"
        Me.txtScheduleType.Top = 0.02083335!
        Me.txtScheduleType.Width = 8!
        '
        'Label325
        '
        Label325.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label325.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label325.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label325.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label325.Height = 0.1659722!
        Label325.HyperLink = Nothing
        Label325.Left = 5.041667!
        Label325.Name = "Label325"
        Label325.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" &
    ": 1"
        Label325.Tag = "DetachedLabel"
        Label325.Text = " $ Rate"
        Label325.Top = 0.1874999!
        Label325.Width = 1.083333!
        '
        'Label327
        '
        Label327.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label327.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label327.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label327.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label327.Height = 0.1666667!
        Label327.HyperLink = Nothing
        Label327.Left = 5.583333!
        Label327.Name = "Label327"
        Label327.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" &
    ": 1"
        Label327.Tag = "DetachedLabel"
        Label327.Text = " PT"
        Label327.Top = 0.3541667!
        Label327.Width = 0.5416667!
        '
        'Label305
        '
        Label305.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label305.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label305.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label305.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label305.Height = 0.3326389!
        Label305.HyperLink = Nothing
        Label305.Left = 2.833333!
        Label305.Name = "Label305"
        Label305.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label305.Tag = "DetachedLabel"
        Label305.Text = "Wkly" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hrs"
        Label305.Top = 0.1874999!
        Label305.Width = 0.3326389!
        '
        'Label303
        '
        Label303.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label303.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label303.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label303.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label303.Height = 0.3333333!
        Label303.HyperLink = Nothing
        Label303.Left = 4.208333!
        Label303.Name = "Label303"
        Label303.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label303.Tag = "DetachedLabel"
        Label303.Text = "Rate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Type*"
        Label303.Top = 0.1874999!
        Label303.Width = 0.4583333!
        '
        'Label326
        '
        Label326.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label326.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label326.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label326.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label326.Height = 0.1666667!
        Label326.HyperLink = Nothing
        Label326.Left = 5.041667!
        Label326.Name = "Label326"
        Label326.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label326.Tag = "DetachedLabel"
        Label326.Text = " FT"
        Label326.Top = 0.3541667!
        Label326.Width = 0.5416667!
        '
        'Line322
        '
        Line322.Height = 0!
        Line322.Left = 0!
        Line322.LineWeight = 4!
        Line322.Name = "Line322"
        Line322.Tag = ""
        Line322.Top = 0.021!
        Line322.Width = 8.0!
        Line322.X1 = 0!
        Line322.X2 = 8.0!
        Line322.Y1 = 0.021!
        Line322.Y2 = 0.021!
        '
        'Label352
        '
        Label352.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label352.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label352.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label352.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label352.Height = 0.1666667!
        Label352.HyperLink = Nothing
        Label352.Left = 6.125!
        Label352.Name = "Label352"
        Label352.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label352.Tag = "DetachedLabel"
        Label352.Text = " $ Co-Pay"
        Label352.Top = 0.1874999!
        Label352.Width = 0.9583333!
        '
        'Label353
        '
        Label353.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label353.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label353.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label353.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label353.Height = 0.1666667!
        Label353.HyperLink = Nothing
        Label353.Left = 6.583333!
        Label353.Name = "Label353"
        Label353.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label353.Tag = "DetachedLabel"
        Label353.Text = " PT"
        Label353.Top = 0.3541667!
        Label353.Width = 0.5!
        '
        'Label354
        '
        Label354.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label354.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label354.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label354.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label354.Height = 0.1666667!
        Label354.HyperLink = Nothing
        Label354.Left = 6.125!
        Label354.Name = "Label354"
        Label354.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label354.Tag = "DetachedLabel"
        Label354.Text = " FT"
        Label354.Top = 0.3541667!
        Label354.Width = 0.4583333!
        '
        'Label328
        '
        Label328.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label328.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label328.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label328.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label328.Height = 0.3326389!
        Label328.HyperLink = Nothing
        Label328.Left = 1.958333!
        Label328.Name = "Label328"
        Label328.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label328.Tag = "DetachedLabel"
        Label328.Text = "Stop" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Time"
        Label328.Top = 0.1874999!
        Label328.Width = 0.5409721!
        '
        'Label330
        '
        Label330.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label330.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label330.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label330.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label330.Height = 0.3326389!
        Label330.HyperLink = Nothing
        Label330.Left = 1.416667!
        Label330.Name = "Label330"
        Label330.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label330.Tag = "DetachedLabel"
        Label330.Text = "Start" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Time"
        Label330.Top = 0.1874999!
        Label330.Width = 0.5409721!
        '
        'Label331
        '
        Label331.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label331.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label331.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label331.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label331.Height = 0.3326389!
        Label331.HyperLink = Nothing
        Label331.Left = 2.5!
        Label331.Name = "Label331"
        Label331.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label331.Tag = "DetachedLabel"
        Label331.Text = "Daily" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hrs"
        Label331.Top = 0.1874999!
        Label331.Width = 0.3326389!
        '
        'Label333
        '
        Label333.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label333.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label333.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label333.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label333.Height = 0.1659722!
        Label333.HyperLink = Nothing
        Label333.Left = 0.25!
        Label333.Name = "Label333"
        Label333.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label333.Tag = "DetachedLabel"
        Label333.Text = "Days"
        Label333.Top = 0.1874999!
        Label333.Width = 1.166667!
        '
        'Label335
        '
        Label335.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label335.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label335.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label335.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label335.Height = 0.1666667!
        Label335.HyperLink = Nothing
        Label335.Left = 0.25!
        Label335.Name = "Label335"
        Label335.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label335.Tag = "DetachedLabel"
        Label335.Text = "S"
        Label335.Top = 0.3541667!
        Label335.Width = 0.1666667!
        '
        'Label341
        '
        Label341.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label341.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label341.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label341.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label341.Height = 0.1666667!
        Label341.HyperLink = Nothing
        Label341.Left = 0.4166667!
        Label341.Name = "Label341"
        Label341.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label341.Tag = "DetachedLabel"
        Label341.Text = "M"
        Label341.Top = 0.3541667!
        Label341.Width = 0.1666667!
        '
        'Label342
        '
        Label342.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label342.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label342.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label342.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label342.Height = 0.1666667!
        Label342.HyperLink = Nothing
        Label342.Left = 0.5833333!
        Label342.Name = "Label342"
        Label342.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label342.Tag = "DetachedLabel"
        Label342.Text = "T"
        Label342.Top = 0.3541667!
        Label342.Width = 0.1666667!
        '
        'Label343
        '
        Label343.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label343.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label343.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label343.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label343.Height = 0.1666667!
        Label343.HyperLink = Nothing
        Label343.Left = 0.75!
        Label343.Name = "Label343"
        Label343.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label343.Tag = "DetachedLabel"
        Label343.Text = "W"
        Label343.Top = 0.3541667!
        Label343.Width = 0.1666667!
        '
        'Label344
        '
        Label344.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label344.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label344.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label344.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label344.Height = 0.1666667!
        Label344.HyperLink = Nothing
        Label344.Left = 0.9166667!
        Label344.Name = "Label344"
        Label344.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label344.Tag = "DetachedLabel"
        Label344.Text = "T"
        Label344.Top = 0.3541667!
        Label344.Width = 0.1666667!
        '
        'Label345
        '
        Label345.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label345.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label345.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label345.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label345.Height = 0.1666667!
        Label345.HyperLink = Nothing
        Label345.Left = 1.083333!
        Label345.Name = "Label345"
        Label345.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label345.Tag = "DetachedLabel"
        Label345.Text = "F"
        Label345.Top = 0.3541667!
        Label345.Width = 0.1666667!
        '
        'Label346
        '
        Label346.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label346.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label346.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label346.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label346.Height = 0.1666667!
        Label346.HyperLink = Nothing
        Label346.Left = 1.25!
        Label346.Name = "Label346"
        Label346.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label346.Tag = "DetachedLabel"
        Label346.Text = "S"
        Label346.Top = 0.3541667!
        Label346.Width = 0.1666667!
        '
        'Label371
        '
        Label371.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label371.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label371.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label371.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label371.Height = 0.3326389!
        Label371.HyperLink = Nothing
        Label371.Left = 3.166667!
        Label371.Name = "Label371"
        Label371.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label371.Tag = "DetachedLabel"
        Label371.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AH"
        Label371.Top = 0.1874999!
        Label371.Width = 0.2076389!
        '
        'Label373
        '
        Label373.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label373.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label373.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label373.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label373.Height = 0.3326389!
        Label373.HyperLink = Nothing
        Label373.Left = 3.375!
        Label373.Name = "Label373"
        Label373.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label373.Tag = "DetachedLabel"
        Label373.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "W"
        Label373.Top = 0.1874999!
        Label373.Width = 0.2076389!
        '
        'Label375
        '
        Label375.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label375.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label375.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label375.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label375.Height = 0.3326389!
        Label375.HyperLink = Nothing
        Label375.Left = 3.583333!
        Label375.Name = "Label375"
        Label375.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label375.Tag = "DetachedLabel"
        Label375.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SN"
        Label375.Top = 0.1874999!
        Label375.Width = 0.2076389!
        '
        'Label377
        '
        Label377.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label377.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label377.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label377.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label377.Height = 0.3326389!
        Label377.HyperLink = Nothing
        Label377.Left = 3.791667!
        Label377.Name = "Label377"
        Label377.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label377.Tag = "DetachedLabel"
        Label377.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "EN"
        Label377.Top = 0.1874999!
        Label377.Width = 0.2076389!
        '
        'Label379
        '
        Label379.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label379.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label379.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label379.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label379.Height = 0.3326389!
        Label379.HyperLink = Nothing
        Label379.Left = 4!
        Label379.Name = "Label379"
        Label379.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label379.Tag = "DetachedLabel"
        Label379.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SH"
        Label379.Top = 0.1874999!
        Label379.Width = 0.2076389!
        '
        'Label381
        '
        Label381.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label381.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label381.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label381.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label381.Height = 0.3326389!
        Label381.HyperLink = Nothing
        Label381.Left = 7.083333!
        Label381.Name = "Label381"
        Label381.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label381.Tag = "DetachedLabel"
        Label381.Text = "Rt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bk"
        Label381.Top = 0.1874999!
        Label381.Width = 0.2076389!
        '
        'Label383
        '
        Label383.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label383.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label383.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label383.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label383.Height = 0.1659722!
        Label383.HyperLink = Nothing
        Label383.Left = 7.291667!
        Label383.Name = "Label383"
        Label383.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label383.Tag = "DetachedLabel"
        Label383.Text = "B"
        Label383.Top = 0.3541667!
        Label383.Width = 0.1659722!
        '
        'Label385
        '
        Label385.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label385.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label385.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label385.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label385.Height = 0.1659722!
        Label385.HyperLink = Nothing
        Label385.Left = 7.458333!
        Label385.Name = "Label385"
        Label385.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label385.Tag = "DetachedLabel"
        Label385.Text = "L"
        Label385.Top = 0.3541667!
        Label385.Width = 0.1659722!
        '
        'Label387
        '
        Label387.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label387.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label387.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label387.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label387.Height = 0.1659722!
        Label387.HyperLink = Nothing
        Label387.Left = 7.625!
        Label387.Name = "Label387"
        Label387.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label387.Tag = "DetachedLabel"
        Label387.Text = "S"
        Label387.Top = 0.3541667!
        Label387.Width = 0.1659722!
        '
        'Label389
        '
        Label389.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label389.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label389.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label389.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label389.Height = 0.1666667!
        Label389.HyperLink = Nothing
        Label389.Left = 7.291667!
        Label389.Name = "Label389"
        Label389.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label389.Tag = "DetachedLabel"
        Label389.Text = "Meals"
        Label389.Top = 0.1874999!
        Label389.Width = 0.7083333!
        '
        'Label337
        '
        Label337.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label337.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label337.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label337.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label337.Height = 0.3333333!
        Label337.HyperLink = Nothing
        Label337.Left = 4.666667!
        Label337.Name = "Label337"
        Label337.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label337.Tag = "DetachedLabel"
        Label337.Text = "Prog" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Code"
        Label337.Top = 0.1874999!
        Label337.Width = 0.375!
        '
        'Label329
        '
        Label329.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label329.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label329.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label329.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label329.Height = 0.1666667!
        Label329.HyperLink = Nothing
        Label329.Left = 7.791667!
        Label329.Name = "Label329"
        Label329.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label329.Tag = "DetachedLabel"
        Label329.Text = "D"
        Label329.Top = 0.3541667!
        Label329.Width = 0.2076389!
        '
        'Label429
        '
        Label429.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label429.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label429.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label429.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Label429.Height = 0.3326389!
        Label429.HyperLink = Nothing
        Label429.Left = 0!
        Label429.Name = "Label429"
        Label429.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set" & _
    ": 1"
        Label429.Tag = ""
        Label429.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V"
        Label429.Top = 0.1874999!
        Label429.Width = 0.25!
        '
        'Line3
        '
        Line3.Height = 0.52!
        Line3.Left = 8!
        Line3.LineWeight = 4!
        Line3.Name = "Line3"
        Line3.Top = 0.009999931!
        Line3.Width = 0!
        Line3.X1 = 8!
        Line3.X2 = 8!
        Line3.Y1 = 0.53!
        Line3.Y2 = 0.009999931!
        '
        'Line5
        '
        Line5.Height = 0.52!
        Line5.Left = 0!
        Line5.LineWeight = 4!
        Line5.Name = "Line5"
        Line5.Top = 0.009999931!
        Line5.Width = 0!
        Line5.X1 = 0!
        Line5.X2 = 0!
        Line5.Y1 = 0.53!
        Line5.Y2 = 0.009999931!
        '
        'ScheduleTypeFooter
        '
        Me.ScheduleTypeFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTotalHours, Line369, Me.lblRateTypeCodes, Line1, Line4, Line2})
        Me.ScheduleTypeFooter.Height = 0.5670916!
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
        Line369.Height = 0!
        Line369.Left = 0!
        Line369.LineWeight = 4!
        Line369.Name = "Line369"
        Line369.Tag = ""
        Line369.Top = 0.5!
        Line369.Width = 8.0!
        Line369.X1 = 0!
        Line369.X2 = 8.0!
        Line369.Y1 = 0.5!
        Line369.Y2 = 0.5!
        '
        'lblRateTypeCodes
        '
        Me.lblRateTypeCodes.Height = 0.1666667!
        Me.lblRateTypeCodes.HyperLink = Nothing
        Me.lblRateTypeCodes.Left = 0.04166668!
        Me.lblRateTypeCodes.Name = "lblRateTypeCodes"
        Me.lblRateTypeCodes.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblRateTypeCodes.Tag = "DetachedLabel"
        Me.lblRateTypeCodes.Text = "* Rate Type Codes: Hourly (H), Daily (D), Weekly (W), Monthly (M)"
        Me.lblRateTypeCodes.Top = 0.25!
        Me.lblRateTypeCodes.Width = 3.958333!
        '
        'Line1
        '
        Line1.Height = 0.5!
        Line1.Left = 0!
        Line1.LineWeight = 2!
        Line1.Name = "Line1"
        Line1.Tag = ""
        Line1.Top = 0!
        Line1.Width = 0!
        Line1.X1 = 0!
        Line1.X2 = 0!
        Line1.Y1 = 0!
        Line1.Y2 = 0.5!
        '
        'Line4
        '
        Line4.Height = 0.5199999!
        Line4.Left = 8!
        Line4.LineWeight = 4!
        Line4.Name = "Line4"
        Line4.Top = 1.192093E-07!
        Line4.Width = 0!
        Line4.X1 = 8!
        Line4.X2 = 8!
        Line4.Y1 = 0.52!
        Line4.Y2 = 1.192093E-07!
        '
        'Line2
        '
        Line2.Height = 0.5199999!
        Line2.Left = 0!
        Line2.LineWeight = 4!
        Line2.Name = "Line2"
        Line2.Top = 0!
        Line2.Width = 0!
        Line2.X1 = 0!
        Line2.X2 = 0!
        Line2.Y1 = 0.5199999!
        Line2.Y2 = 0!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Label242, Me.txtProviderPayeeName, Me.txtMemo, Me.txtMemoOverRMR, Label175, Me.txtProviderAddress, Label178, Me.txtProviderID, Line180, Line182, Label197, Me.txtRegistrationMaterials, lblPaidByAgency, lblPaidByParent, Label206, Label213, Label215, Label216, Me.txtProviderType, Line220, Line225, Label229, Label231, Line241, Label288, Me.txtFeeDate, Line290, Me.txtProviderTypeID, Me.txtProviderPayeeNameLabel, Me.chkAboveRMR, Me.chkNonZeroCoPay, Me.chkEnrolled, Me.chkActual, Me.chkPaidByAgency, Me.chkPaidByParent, Me.chkSiblingDiscount})
        Me.ProviderIDFooter.Height = 1.3646!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'Label242
        '
        Label242.Height = 0.1666667!
        Label242.HyperLink = Nothing
        Label242.Left = 0!
        Label242.Name = "Label242"
        Label242.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        Label242.Tag = ""
        Label242.Text = "Notes:"
        Label242.Top = 0!
        Label242.Width = 0.4583333!
        '
        'txtProviderPayeeName
        '
        Me.txtProviderPayeeName.DataField = "ProviderPayeeName"
        Me.txtProviderPayeeName.Height = 0.15625!
        Me.txtProviderPayeeName.Left = 0.9895833!
        Me.txtProviderPayeeName.Name = "txtProviderPayeeName"
        Me.txtProviderPayeeName.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtProviderPayeeName.Tag = "Source=ParentName"
        Me.txtProviderPayeeName.Text = "ProviderPayeeName"
        Me.txtProviderPayeeName.Top = 0.438!
        Me.txtProviderPayeeName.Width = 4.59375!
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
        Me.txtMemo.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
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
        Me.txtMemoOverRMR.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        Me.txtMemoOverRMR.Tag = ""
        Me.txtMemoOverRMR.Text = "MemoOverRMR"
        Me.txtMemoOverRMR.Top = 0!
        Me.txtMemoOverRMR.Width = 7.541667!
        '
        'Label175
        '
        Label175.Height = 0.1770833!
        Label175.HyperLink = Nothing
        Label175.Left = 0!
        Label175.Name = "Label175"
        Label175.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        Label175.Tag = ""
        Label175.Text = "Provider Address:"
        Label175.Top = 0.6150833!
        Label175.Width = 7.4375!
        '
        'txtProviderAddress
        '
        Me.txtProviderAddress.DataField = "ProviderAddress"
        Me.txtProviderAddress.Height = 0.15625!
        Me.txtProviderAddress.Left = 1.145833!
        Me.txtProviderAddress.Name = "txtProviderAddress"
        Me.txtProviderAddress.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtProviderAddress.Tag = ""
        Me.txtProviderAddress.Text = "ProviderAddress"
        Me.txtProviderAddress.Top = 0.6150833!
        Me.txtProviderAddress.Width = 6.1875!
        '
        'Label178
        '
        Label178.Height = 0.1770833!
        Label178.HyperLink = Nothing
        Label178.Left = 5.625!
        Label178.Name = "Label178"
        Label178.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        Label178.Tag = ""
        Label178.Text = "Provider ID:"
        Label178.Top = 0.4484166!
        Label178.Width = 1.84375!
        '
        'txtProviderID
        '
        Me.txtProviderID.DataField = "ProviderID"
        Me.txtProviderID.Height = 0.15625!
        Me.txtProviderID.Left = 6.375!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtProviderID.Tag = ""
        Me.txtProviderID.Text = "ProviderID"
        Me.txtProviderID.Top = 0.4484166!
        Me.txtProviderID.Width = 1.072917!
        '
        'Line180
        '
        Line180.Height = 0!
        Line180.Left = 0.9479167!
        Line180.LineWeight = 0!
        Line180.Name = "Line180"
        Line180.Tag = ""
        Line180.Top = 0.6046667!
        Line180.Width = 4.614583!
        Line180.X1 = 0.9479167!
        Line180.X2 = 5.5625!
        Line180.Y1 = 0.6046667!
        Line180.Y2 = 0.6046667!
        '
        'Line182
        '
        Line182.Height = 0!
        Line182.Left = 1.09375!
        Line182.LineWeight = 0!
        Line182.Name = "Line182"
        Line182.Tag = ""
        Line182.Top = 0.7713333!
        Line182.Width = 6.354167!
        Line182.X1 = 1.09375!
        Line182.X2 = 7.447917!
        Line182.Y1 = 0.7713333!
        Line182.Y2 = 0.7713333!
        '
        'Label197
        '
        Label197.Height = 0.1770833!
        Label197.HyperLink = Nothing
        Label197.Left = 0!
        Label197.Name = "Label197"
        Label197.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        Label197.Tag = ""
        Label197.Text = "Registration/Materials Fee"
        Label197.Top = 0.78175!
        Label197.Width = 7.4375!
        '
        'txtRegistrationMaterials
        '
        Me.txtRegistrationMaterials.DataField = "FeeAmount"
        Me.txtRegistrationMaterials.Height = 0.15625!
        Me.txtRegistrationMaterials.Left = 1.625!
        Me.txtRegistrationMaterials.Name = "txtRegistrationMaterials"
        Me.txtRegistrationMaterials.OutputFormat = resources.GetString("txtRegistrationMaterials.OutputFormat")
        Me.txtRegistrationMaterials.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtRegistrationMaterials.Tag = ""
        Me.txtRegistrationMaterials.Text = "FeeAmount"
        Me.txtRegistrationMaterials.Top = 0.78175!
        Me.txtRegistrationMaterials.Width = 1.09375!
        '
        'lblPaidByAgency
        '
        lblPaidByAgency.Height = 0.1770833!
        lblPaidByAgency.HyperLink = Nothing
        lblPaidByAgency.Left = 4.947917!
        lblPaidByAgency.Name = "lblPaidByAgency"
        lblPaidByAgency.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        lblPaidByAgency.Tag = ""
        lblPaidByAgency.Text = "Paid By Agency"
        lblPaidByAgency.Top = 0.78175!
        lblPaidByAgency.Width = 1.010417!
        '
        'lblPaidByParent
        '
        lblPaidByParent.Height = 0.1770833!
        lblPaidByParent.HyperLink = Nothing
        lblPaidByParent.Left = 6.406001!
        lblPaidByParent.Name = "lblPaidByParent"
        lblPaidByParent.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        lblPaidByParent.Tag = ""
        lblPaidByParent.Text = "Paid By Parent"
        lblPaidByParent.Top = 0.7819999!
        lblPaidByParent.Width = 0.96875!
        '
        'Label206
        '
        Label206.Height = 0.1770833!
        Label206.HyperLink = Nothing
        Label206.Left = 0!
        Label206.Name = "Label206"
        Label206.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        Label206.Tag = ""
        Label206.Text = "Sibling Discount"
        Label206.Top = 0.9900833!
        Label206.Width = 1.041667!
        '
        'Label213
        '
        Label213.Height = 0.15625!
        Label213.HyperLink = Nothing
        Label213.Left = 1.666667!
        Label213.Name = "Label213"
        Label213.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        Label213.Tag = ""
        Label213.Text = "Any sibling discount is included  in the above rates"
        Label213.Top = 0.9796667!
        Label213.Width = 2.583333!
        '
        'Label215
        '
        Label215.Height = 0.1770833!
        Label215.HyperLink = Nothing
        Label215.Left = 1.364583!
        Label215.Name = "Label215"
        Label215.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        Label215.Tag = ""
        Label215.Text = "Yes"
        Label215.Top = 0.9900833!
        Label215.Width = 0.2604167!
        '
        'Label216
        '
        Label216.Height = 0.1770833!
        Label216.HyperLink = Nothing
        Label216.Left = 0!
        Label216.Name = "Label216"
        Label216.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        Label216.Tag = ""
        Label216.Text = "Type of care:"
        Label216.Top = 1.177583!
        Label216.Width = 5.604167!
        '
        'txtProviderType
        '
        Me.txtProviderType.DataField = "ProviderType"
        Me.txtProviderType.Height = 0.15625!
        Me.txtProviderType.Left = 0.875!
        Me.txtProviderType.Name = "txtProviderType"
        Me.txtProviderType.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtProviderType.Tag = ""
        Me.txtProviderType.Text = "ProviderType"
        Me.txtProviderType.Top = 1.177583!
        Me.txtProviderType.Width = 4.708333!
        '
        'Line220
        '
        Line220.Height = 0!
        Line220.Left = 1.666667!
        Line220.LineWeight = 0!
        Line220.Name = "Line220"
        Line220.Tag = ""
        Line220.Top = 1.135917!
        Line220.Width = 2.541666!
        Line220.X1 = 1.666667!
        Line220.X2 = 4.208333!
        Line220.Y1 = 1.135917!
        Line220.Y2 = 1.135917!
        '
        'Line225
        '
        Line225.Height = 0!
        Line225.Left = 1.625!
        Line225.LineWeight = 0!
        Line225.Name = "Line225"
        Line225.Tag = ""
        Line225.Top = 0.9484167!
        Line225.Width = 1.104167!
        Line225.X1 = 1.625!
        Line225.X2 = 2.729167!
        Line225.Y1 = 0.9484167!
        Line225.Y2 = 0.9484167!
        '
        'Label229
        '
        Label229.Height = 0.1770833!
        Label229.HyperLink = Nothing
        Label229.Left = 2.947917!
        Label229.Name = "Label229"
        Label229.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        Label229.Tag = ""
        Label229.Text = "Pay Actual Attendance Only"
        Label229.Top = 0.2400833!
        Label229.Width = 1.625!
        '
        'Label231
        '
        Label231.Height = 0.1770833!
        Label231.HyperLink = Nothing
        Label231.Left = 0.3229167!
        Label231.Name = "Label231"
        Label231.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        Label231.Tag = ""
        Label231.Text = "Pay Enrolled Attendance Only"
        Label231.Top = 0.2400833!
        Label231.Width = 1.739583!
        '
        'Line241
        '
        Line241.Height = 0!
        Line241.Left = 6.375!
        Line241.LineWeight = 0!
        Line241.Name = "Line241"
        Line241.Tag = ""
        Line241.Top = 0.59425!
        Line241.Width = 1.083333!
        Line241.X1 = 6.375!
        Line241.X2 = 7.458333!
        Line241.Y1 = 0.59425!
        Line241.Y2 = 0.59425!
        '
        'Label288
        '
        Label288.Height = 0.1770833!
        Label288.HyperLink = Nothing
        Label288.Left = 2.833333!
        Label288.Name = "Label288"
        Label288.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        Label288.Tag = ""
        Label288.Text = "Fee Date"
        Label288.Top = 0.78175!
        Label288.Width = 0.625!
        '
        'txtFeeDate
        '
        Me.txtFeeDate.DataField = "FeeDate"
        Me.txtFeeDate.Height = 0.15625!
        Me.txtFeeDate.Left = 3.53125!
        Me.txtFeeDate.Name = "txtFeeDate"
        Me.txtFeeDate.OutputFormat = resources.GetString("txtFeeDate.OutputFormat")
        Me.txtFeeDate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtFeeDate.Tag = ""
        Me.txtFeeDate.Text = "FeeDate"
        Me.txtFeeDate.Top = 0.78175!
        Me.txtFeeDate.Width = 1.09375!
        '
        'Line290
        '
        Line290.Height = 0!
        Line290.Left = 3.458333!
        Line290.LineWeight = 0!
        Line290.Name = "Line290"
        Line290.Tag = ""
        Line290.Top = 0.9484167!
        Line290.Width = 1.104167!
        Line290.X1 = 3.458333!
        Line290.X2 = 4.5625!
        Line290.Y1 = 0.9484167!
        Line290.Y2 = 0.9484167!
        '
        'txtProviderTypeID
        '
        Me.txtProviderTypeID.DataField = "ProviderTypeID"
        Me.txtProviderTypeID.Height = 0.15625!
        Me.txtProviderTypeID.Left = 5.666667!
        Me.txtProviderTypeID.Name = "txtProviderTypeID"
        Me.txtProviderTypeID.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtProviderTypeID.Tag = ""
        Me.txtProviderTypeID.Text = "ProviderTypeID"
        Me.txtProviderTypeID.Top = 1.188!
        Me.txtProviderTypeID.Visible = False
        Me.txtProviderTypeID.Width = 1.34375!
        '
        'txtProviderPayeeNameLabel
        '
        Me.txtProviderPayeeNameLabel.DataField = "ProviderPayeeLabel"
        Me.txtProviderPayeeNameLabel.Height = 0.1666667!
        Me.txtProviderPayeeNameLabel.Left = 0!
        Me.txtProviderPayeeNameLabel.Name = "txtProviderPayeeNameLabel"
        Me.txtProviderPayeeNameLabel.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtProviderPayeeNameLabel.Tag = "Source=ParentName"
        Me.txtProviderPayeeNameLabel.Text = "ProviderPayeeLabel"
        Me.txtProviderPayeeNameLabel.Top = 0.438!
        Me.txtProviderPayeeNameLabel.Width = 0.9375!
        '
        'chkAboveRMR
        '
        Me.chkAboveRMR.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAboveRMR.DataField = "AboveRMR"
        Me.chkAboveRMR.Height = 0.167!
        Me.chkAboveRMR.Left = 5.25!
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
        Me.chkNonZeroCoPay.Left = 5.75!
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
        Me.chkActual.Left = 2.667!
        Me.chkActual.Name = "chkActual"
        Me.chkActual.Style = ""
        Me.chkActual.Text = ""
        Me.chkActual.Top = 0.24!
        Me.chkActual.Width = 0.2810001!
        '
        'chkPaidByAgency
        '
        Me.chkPaidByAgency.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPaidByAgency.DataField = "PaidByAgency"
        Me.chkPaidByAgency.Height = 0.167!
        Me.chkPaidByAgency.Left = 4.666999!
        Me.chkPaidByAgency.Name = "chkPaidByAgency"
        Me.chkPaidByAgency.Style = ""
        Me.chkPaidByAgency.Text = ""
        Me.chkPaidByAgency.Top = 0.792!
        Me.chkPaidByAgency.Width = 0.2810001!
        '
        'chkPaidByParent
        '
        Me.chkPaidByParent.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPaidByParent.DataField = "PaidByParent"
        Me.chkPaidByParent.Height = 0.167!
        Me.chkPaidByParent.Left = 6.125!
        Me.chkPaidByParent.Name = "chkPaidByParent"
        Me.chkPaidByParent.Style = ""
        Me.chkPaidByParent.Text = ""
        Me.chkPaidByParent.Top = 0.792!
        Me.chkPaidByParent.Width = 0.2810001!
        '
        'chkSiblingDiscount
        '
        Me.chkSiblingDiscount.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkSiblingDiscount.DataField = "SiblingDiscount"
        Me.chkSiblingDiscount.Height = 0.177!
        Me.chkSiblingDiscount.Left = 1.083!
        Me.chkSiblingDiscount.Name = "chkSiblingDiscount"
        Me.chkSiblingDiscount.Style = ""
        Me.chkSiblingDiscount.Text = ""
        Me.chkSiblingDiscount.Top = 0.99!
        Me.chkSiblingDiscount.Width = 0.2810001!
        '
        'ScheduleIDHeader
        '
        Me.ScheduleIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Label127, Label32, Label33, Me.txtParentName, Me.txtAddress1, Me.txtChildName, Label128, Me.txtChildID, Label130, Me.txtChildDOB, Label132, Me.txtAge, Label134, Me.txtFamilyID, Label136, Me.txtStartDate, Me.txtStopDate, lblStopDate, lblCertificateRedeemable, Line143, Line144, Line145, Line146, Line147, Line148, Line149, lblCertificateNontransferrable, Me.txtSchedule, lblScheduleID, lnScheduleID, Me.txtFullTimeFee, Me.txtPartTimeFee, Label452, Line453, Line454, Label449, Label451, lblAgreementRedeemable, lblAgreementNontransferrable, lnStopDate, Line150, Me.FeeRateType})
        Me.ScheduleIDHeader.DataField = "ScheduleID"
        Me.ScheduleIDHeader.Height = 1.5833!
        Me.ScheduleIDHeader.Name = "ScheduleIDHeader"
        '
        'Label127
        '
        Label127.Height = 0.1770833!
        Label127.HyperLink = Nothing
        Label127.Left = 0!
        Label127.Name = "Label127"
        Label127.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        Label127.Tag = ""
        Label127.Text = "Child's Name:"
        Label127.Top = 0.58325!
        Label127.Width = 3.5625!
        '
        'Label32
        '
        Label32.Height = 0.1770833!
        Label32.HyperLink = Nothing
        Label32.Left = 0!
        Label32.Name = "Label32"
        Label32.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        Label32.Tag = ""
        Label32.Text = "Parent Name:"
        Label32.Top = 0.7603332!
        Label32.Width = 5.604167!
        '
        'Label33
        '
        Label33.Height = 0.1666667!
        Label33.HyperLink = Nothing
        Label33.Left = 0!
        Label33.Name = "Label33"
        Label33.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        Label33.Tag = ""
        Label33.Text = "Parent's Address:"
        Label33.Top = 0.927!
        Label33.Width = 7.4375!
        '
        'txtParentName
        '
        Me.txtParentName.DataField = "FamilyName"
        Me.txtParentName.Height = 0.15625!
        Me.txtParentName.Left = 0.875!
        Me.txtParentName.Name = "txtParentName"
        Me.txtParentName.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtParentName.Tag = "Source=ParentName"
        Me.txtParentName.Text = "FamilyName"
        Me.txtParentName.Top = 0.7603332!
        Me.txtParentName.Width = 4.708333!
        '
        'txtAddress1
        '
        Me.txtAddress1.DataField = "ParentAddress"
        Me.txtAddress1.Height = 0.15625!
        Me.txtAddress1.Left = 1.041667!
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtAddress1.Tag = "Source=ParentAddress"
        Me.txtAddress1.Text = "ParentAddress"
        Me.txtAddress1.Top = 0.927!
        Me.txtAddress1.Width = 6.375!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1458333!
        Me.txtChildName.Left = 0.875!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.5936667!
        Me.txtChildName.Width = 2.666667!
        '
        'Label128
        '
        Label128.Height = 0.1770833!
        Label128.HyperLink = Nothing
        Label128.Left = 3.583333!
        Label128.Name = "Label128"
        Label128.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        Label128.Tag = ""
        Label128.Text = "Child's ID:"
        Label128.Top = 0.58325!
        Label128.Width = 1.229167!
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1458333!
        Me.txtChildID.Left = 4.197917!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0.5936667!
        Me.txtChildID.Width = 0.6145833!
        '
        'Label130
        '
        Label130.Height = 0.1770833!
        Label130.HyperLink = Nothing
        Label130.Left = 4.833333!
        Label130.Name = "Label130"
        Label130.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        Label130.Tag = ""
        Label130.Text = "DOB:"
        Label130.Top = 0.58325!
        Label130.Width = 1.229167!
        '
        'txtChildDOB
        '
        Me.txtChildDOB.DataField = "BirthDate"
        Me.txtChildDOB.Height = 0.1458333!
        Me.txtChildDOB.Left = 5.21875!
        Me.txtChildDOB.Name = "txtChildDOB"
        Me.txtChildDOB.OutputFormat = resources.GetString("txtChildDOB.OutputFormat")
        Me.txtChildDOB.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtChildDOB.Tag = ""
        Me.txtChildDOB.Text = "BirthDate"
        Me.txtChildDOB.Top = 0.5936667!
        Me.txtChildDOB.Width = 0.8229167!
        '
        'Label132
        '
        Label132.Height = 0.1770833!
        Label132.HyperLink = Nothing
        Label132.Left = 6.208333!
        Label132.Name = "Label132"
        Label132.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        Label132.Tag = ""
        Label132.Text = "Age:"
        Label132.Top = 0.58325!
        Label132.Width = 1.229167!
        '
        'txtAge
        '
        Me.txtAge.DataField = "ChildAge"
        Me.txtAge.Height = 0.1458333!
        Me.txtAge.Left = 6.5!
        Me.txtAge.Name = "txtAge"
        Me.txtAge.OutputFormat = resources.GetString("txtAge.OutputFormat")
        Me.txtAge.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtAge.Tag = ""
        Me.txtAge.Text = "ChildAge"
        Me.txtAge.Top = 0.5936667!
        Me.txtAge.Width = 0.90625!
        '
        'Label134
        '
        Label134.Height = 0.1666667!
        Label134.HyperLink = Nothing
        Label134.Left = 5.708333!
        Label134.Name = "Label134"
        Label134.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        Label134.Tag = ""
        Label134.Text = "Family ID:"
        Label134.Top = 0.7603332!
        Label134.Width = 0.625!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.15625!
        Me.txtFamilyID.Left = 6.333333!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.7603332!
        Me.txtFamilyID.Width = 1.072917!
        '
        'Label136
        '
        Label136.Height = 0.1666667!
        Label136.HyperLink = Nothing
        Label136.Left = 0!
        Label136.Name = "Label136"
        Label136.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        Label136.Tag = ""
        Label136.Text = "Effective Date:   Beginning:                                                                                           "
        Label136.Top = 1.343667!
        Label136.Width = 1.583333!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StartDate"
        Me.txtStartDate.Height = 0.1663332!
        Me.txtStartDate.Left = 1.583333!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.OutputFormat = resources.GetString("txtStartDate.OutputFormat")
        Me.txtStartDate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StartDate"
        Me.txtStartDate.Top = 1.343667!
        Me.txtStartDate.Width = 2.71875!
        '
        'txtStopDate
        '
        Me.txtStopDate.DataField = "StopDate"
        Me.txtStopDate.Height = 0.1666667!
        Me.txtStopDate.Left = 4.875!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.OutputFormat = resources.GetString("txtStopDate.OutputFormat")
        Me.txtStopDate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtStopDate.Tag = ""
        Me.txtStopDate.Text = "StopDate"
        Me.txtStopDate.Top = 1.343667!
        Me.txtStopDate.Width = 2.5625!
        '
        'lblStopDate
        '
        lblStopDate.Height = 0.1666667!
        lblStopDate.HyperLink = Nothing
        lblStopDate.Left = 4.416667!
        lblStopDate.Name = "lblStopDate"
        lblStopDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        lblStopDate.Tag = ""
        lblStopDate.Text = "Ending:                                                                                           "
        lblStopDate.Top = 1.343667!
        lblStopDate.Width = 0.4583333!
        '
        'lblCertificateRedeemable
        '
        lblCertificateRedeemable.Height = 0.1770833!
        lblCertificateRedeemable.HyperLink = Nothing
        lblCertificateRedeemable.Left = 0!
        lblCertificateRedeemable.Name = "lblCertificateRedeemable"
        lblCertificateRedeemable.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-se" & _
    "t: 1"
        lblCertificateRedeemable.Tag = ""
        lblCertificateRedeemable.Text = "This certificate is redeemable for child care services only for the time indicate" &
    "d and for the child listed on this certificate."
        lblCertificateRedeemable.Top = 0.2603334!
        lblCertificateRedeemable.Width = 7.458333!
        '
        'Line143
        '
        Line143.Height = 0!
        Line143.Left = 0.8854167!
        Line143.LineWeight = 0!
        Line143.Name = "Line143"
        Line143.Tag = ""
        Line143.Top = 0.7499167!
        Line143.Width = 2.677083!
        Line143.X1 = 0.8854167!
        Line143.X2 = 3.5625!
        Line143.Y1 = 0.7499167!
        Line143.Y2 = 0.7499167!
        '
        'Line144
        '
        Line144.Height = 0!
        Line144.Left = 4.229167!
        Line144.LineWeight = 0!
        Line144.Name = "Line144"
        Line144.Tag = ""
        Line144.Top = 0.7499167!
        Line144.Width = 0.59375!
        Line144.X1 = 4.229167!
        Line144.X2 = 4.822917!
        Line144.Y1 = 0.7499167!
        Line144.Y2 = 0.7499167!
        '
        'Line145
        '
        Line145.Height = 0!
        Line145.Left = 5.21875!
        Line145.LineWeight = 0!
        Line145.Name = "Line145"
        Line145.Tag = ""
        Line145.Top = 0.7499167!
        Line145.Width = 0.833333!
        Line145.X1 = 5.21875!
        Line145.X2 = 6.052083!
        Line145.Y1 = 0.7499167!
        Line145.Y2 = 0.7499167!
        '
        'Line146
        '
        Line146.Height = 0!
        Line146.Left = 6.520833!
        Line146.LineWeight = 0!
        Line146.Name = "Line146"
        Line146.Tag = ""
        Line146.Top = 0.7499167!
        Line146.Width = 0.916667!
        Line146.X1 = 6.520833!
        Line146.X2 = 7.4375!
        Line146.Y1 = 0.7499167!
        Line146.Y2 = 0.7499167!
        '
        'Line147
        '
        Line147.Height = 0!
        Line147.Left = 0.8854167!
        Line147.LineWeight = 0!
        Line147.Name = "Line147"
        Line147.Tag = ""
        Line147.Top = 0.9165832!
        Line147.Width = 4.697223!
        Line147.X1 = 0.8854167!
        Line147.X2 = 5.582639!
        Line147.Y1 = 0.9165832!
        Line147.Y2 = 0.9165832!
        '
        'Line148
        '
        Line148.Height = 0!
        Line148.Left = 6.333333!
        Line148.LineWeight = 0!
        Line148.Name = "Line148"
        Line148.Tag = ""
        Line148.Top = 0.9165832!
        Line148.Width = 1.083334!
        Line148.X1 = 6.333333!
        Line148.X2 = 7.416667!
        Line148.Y1 = 0.9165832!
        Line148.Y2 = 0.9165832!
        '
        'Line149
        '
        Line149.Height = 0!
        Line149.Left = 1.0!
        Line149.LineWeight = 0!
        Line149.Name = "Line149"
        Line149.Tag = ""
        Line149.Top = 1.08325!
        Line149.Width = 6.416667!
        Line149.X1 = 1.0!
        Line149.X2 = 7.416667!
        Line149.Y1 = 1.08325!
        Line149.Y2 = 1.08325!
        '
        'lblCertificateNontransferrable
        '
        lblCertificateNontransferrable.Height = 0.1666667!
        lblCertificateNontransferrable.HyperLink = Nothing
        lblCertificateNontransferrable.Left = 0!
        lblCertificateNontransferrable.Name = "lblCertificateNontransferrable"
        lblCertificateNontransferrable.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set:" & _
    " 1"
        lblCertificateNontransferrable.Tag = ""
        lblCertificateNontransferrable.Text = "This certificate is non-transferrable"
        lblCertificateNontransferrable.Top = 0.427!
        lblCertificateNontransferrable.Width = 2.208333!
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
        lblScheduleID.Height = 0.1875!
        lblScheduleID.HyperLink = Nothing
        lblScheduleID.Left = 0!
        lblScheduleID.Name = "lblScheduleID"
        lblScheduleID.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        lblScheduleID.Tag = ""
        lblScheduleID.Text = "Schedule ID:"
        lblScheduleID.Top = 0.052!
        lblScheduleID.Width = 0.78125!
        '
        'lnScheduleID
        '
        lnScheduleID.Height = 0!
        lnScheduleID.Left = 0.875!
        lnScheduleID.LineWeight = 0!
        lnScheduleID.Name = "lnScheduleID"
        lnScheduleID.Tag = ""
        lnScheduleID.Top = 0.2290834!
        lnScheduleID.Width = 0.552083!
        lnScheduleID.X1 = 0.875!
        lnScheduleID.X2 = 1.427083!
        lnScheduleID.Y1 = 0.2290834!
        lnScheduleID.Y2 = 0.2290834!
        '
        'txtFullTimeFee
        '
        Me.txtFullTimeFee.DataField = "FullTimeFee"
        Me.txtFullTimeFee.Height = 0.1666667!
        Me.txtFullTimeFee.Left = 2.271!
        Me.txtFullTimeFee.Name = "txtFullTimeFee"
        Me.txtFullTimeFee.OutputFormat = resources.GetString("txtFullTimeFee.OutputFormat")
        Me.txtFullTimeFee.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtFullTimeFee.Tag = ""
        Me.txtFullTimeFee.Text = "FullTimeFee"
        Me.txtFullTimeFee.Top = 1.094!
        Me.txtFullTimeFee.Width = 0.5!
        '
        'txtPartTimeFee
        '
        Me.txtPartTimeFee.DataField = "PartTimeFee"
        Me.txtPartTimeFee.Height = 0.1666667!
        Me.txtPartTimeFee.Left = 3.562667!
        Me.txtPartTimeFee.Name = "txtPartTimeFee"
        Me.txtPartTimeFee.OutputFormat = resources.GetString("txtPartTimeFee.OutputFormat")
        Me.txtPartTimeFee.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtPartTimeFee.Tag = ""
        Me.txtPartTimeFee.Text = "PartTimeFee"
        Me.txtPartTimeFee.Top = 1.094!
        Me.txtPartTimeFee.Width = 0.5!
        '
        'Label452
        '
        Label452.Height = 0.1666667!
        Label452.HyperLink = Nothing
        Label452.Left = 0!
        Label452.Name = "Label452"
        Label452.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        Label452.Tag = ""
        Label452.Text = "Family Fees:"
        Label452.Top = 1.093667!
        Label452.Width = 0.875!
        '
        'Line453
        '
        Line453.Height = 0!
        Line453.Left = 2.271!
        Line453.LineWeight = 0!
        Line453.Name = "Line453"
        Line453.Tag = ""
        Line453.Top = 1.260666!
        Line453.Width = 0.5!
        Line453.X1 = 2.271!
        Line453.X2 = 2.771!
        Line453.Y1 = 1.260666!
        Line453.Y2 = 1.260666!
        '
        'Line454
        '
        Line454.Height = 0!
        Line454.Left = 3.562667!
        Line454.LineWeight = 0!
        Line454.Name = "Line454"
        Line454.Tag = ""
        Line454.Top = 1.260666!
        Line454.Width = 0.5!
        Line454.X1 = 3.562667!
        Line454.X2 = 4.062667!
        Line454.Y1 = 1.260666!
        Line454.Y2 = 1.260666!
        '
        'Label449
        '
        Label449.Height = 0.1666667!
        Label449.HyperLink = Nothing
        Label449.Left = 0.875!
        Label449.Name = "Label449"
        Label449.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        Label449.Tag = ""
        Label449.Text = "Full Time:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Label449.Top = 1.093667!
        Label449.Width = 0.625!
        '
        'Label451
        '
        Label451.Height = 0.1666667!
        Label451.HyperLink = Nothing
        Label451.Left = 2.896!
        Label451.Name = "Label451"
        Label451.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        Label451.Tag = ""
        Label451.Text = "Part Time:"
        Label451.Top = 1.094!
        Label451.Width = 0.6666667!
        '
        'lblAgreementRedeemable
        '
        lblAgreementRedeemable.Height = 0.1770833!
        lblAgreementRedeemable.HyperLink = Nothing
        lblAgreementRedeemable.Left = 0!
        lblAgreementRedeemable.Name = "lblAgreementRedeemable"
        lblAgreementRedeemable.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        lblAgreementRedeemable.Tag = ""
        lblAgreementRedeemable.Text = "This agreement is redeemable for child care services only for the time indicated " &
    "and for the child listed on this certificate."
        lblAgreementRedeemable.Top = 0.2603334!
        lblAgreementRedeemable.Width = 7.458333!
        '
        'lblAgreementNontransferrable
        '
        lblAgreementNontransferrable.Height = 0.1666667!
        lblAgreementNontransferrable.HyperLink = Nothing
        lblAgreementNontransferrable.Left = 0!
        lblAgreementNontransferrable.Name = "lblAgreementNontransferrable"
        lblAgreementNontransferrable.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set" & _
    ": 1"
        lblAgreementNontransferrable.Tag = ""
        lblAgreementNontransferrable.Text = "This agreement is non-transferrable"
        lblAgreementNontransferrable.Top = 0.427!
        lblAgreementNontransferrable.Width = 2.208333!
        '
        'lnStopDate
        '
        lnStopDate.Height = 0!
        lnStopDate.Left = 4.874667!
        lnStopDate.LineWeight = 0!
        lnStopDate.Name = "lnStopDate"
        lnStopDate.Tag = ""
        lnStopDate.Top = 1.51!
        lnStopDate.Width = 2.541666!
        lnStopDate.X1 = 4.874667!
        lnStopDate.X2 = 7.416333!
        lnStopDate.Y1 = 1.51!
        lnStopDate.Y2 = 1.51!
        '
        'Line150
        '
        Line150.Height = 0!
        Line150.Left = 1.583!
        Line150.LineWeight = 0!
        Line150.Name = "Line150"
        Line150.Tag = ""
        Line150.Top = 1.51!
        Line150.Width = 2.708333!
        Line150.X1 = 1.583!
        Line150.X2 = 4.291333!
        Line150.Y1 = 1.51!
        Line150.Y2 = 1.51!
        '
        'FeeRateType
        '
        Me.FeeRateType.DataField = "FeeRateType"
        Me.FeeRateType.Height = 0.1666667!
        Me.FeeRateType.HyperLink = Nothing
        Me.FeeRateType.Left = 1.5!
        Me.FeeRateType.Name = "FeeRateType"
        Me.FeeRateType.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        Me.FeeRateType.Tag = ""
        Me.FeeRateType.Text = "FeeRateType"
        Me.FeeRateType.Top = 1.094!
        Me.FeeRateType.Width = 0.708!
        '
        'ScheduleIDFooter
        '
        Me.ScheduleIDFooter.Height = 0!
        Me.ScheduleIDFooter.Name = "ScheduleIDFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Label446, Me.txtBarcode, Me.ReportInfo2, Me.ReportInfo1})
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.PrintAtBottom = True
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Height = 0!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.subText})
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'Label446
        '
        Label446.Height = 0.1666667!
        Label446.HyperLink = Nothing
        Label446.Left = 3.249833!
        Label446.Name = "Label446"
        Label446.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set:" & _
    " 1"
        Label446.Tag = ""
        Label446.Text = "Print Date:"
        Label446.Top = 3.72529E-09!
        Label446.Width = 0.5833333!
        '
        'txtBarcode
        '
        Me.txtBarcode.DataField = "Barcode"
        Me.txtBarcode.Height = 0.25!
        Me.txtBarcode.Left = 5.520833!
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
        Me.ReportInfo2.Left = 3.906833!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.ReportInfo2.SummaryGroup = "GroupHeader1"
        Me.ReportInfo2.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.ReportInfo2.Top = 0.0003333278!
        Me.ReportInfo2.Width = 0.9680001!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "CDC 181 P. {PageNumber} (1/98)"
        Me.ReportInfo1.Height = 0.1979167!
        Me.ReportInfo1.Left = 0.02083349!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-family: Times New Roman; font-size: 9pt"
        Me.ReportInfo1.SummaryGroup = "GroupHeader1"
        Me.ReportInfo1.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.ReportInfo1.Top = 0!
        Me.ReportInfo1.Width = 2.448!
        '
        'subText
        '
        Me.subText.CloseBorder = False
        Me.subText.Height = 0.2076389!
        Me.subText.Left = 0.005208254!
        Me.subText.Name = "subText"
        Me.subText.Report = Nothing
        Me.subText.ReportName = "CertificateReport_Text"
        Me.subText.Top = 0.02118056!
        Me.subText.Width = 7.989583!
        '
        'CertificateReport_Bananas
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCertificate_Default]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.ScheduleTypeHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ScheduleTypeFooter)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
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
        CType(Me.lblAgreement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCSZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhoneExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCertificate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label325, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label327, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label305, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label303, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label326, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label352, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label353, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label354, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label328, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label330, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label331, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label333, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label335, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label341, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label342, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label343, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label344, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label345, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label346, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label371, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label373, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label375, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label377, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label379, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label381, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label383, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label385, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label387, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label389, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label337, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label329, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label429, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRateTypeCodes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label242, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderPayeeName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMemoOverRMR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label197, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegistrationMaterials, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lblPaidByAgency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lblPaidByParent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label216, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label229, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label288, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderTypeID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderPayeeNameLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAboveRMR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNonZeroCoPay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEnrolled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPaidByAgency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPaidByParent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSiblingDiscount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildDOB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lblStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lblCertificateRedeemable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lblCertificateNontransferrable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lblScheduleID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label452, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label449, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label451, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lblAgreementRedeemable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lblAgreementNontransferrable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FeeRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label446, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBarcode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class

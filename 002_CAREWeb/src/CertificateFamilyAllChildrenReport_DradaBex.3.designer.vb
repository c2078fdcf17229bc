Partial Public Class CertificateFamilyAllChildrenReport_DradaBex
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CertificateFamilyAllChildrenReport_DradaBex))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtNoDetail = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegPayActualEnrolled = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtREgWeekDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegularStartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegularStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegularHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtREgRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegFullTimeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegPartTimeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegVariable = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationWeekDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationStartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacFullTimeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacPartTimeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacVariable = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line345 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line346 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line348 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtRegFullTimeCoPay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegPartTimeCoPay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacFullTimeCoPay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacPartTimeCoPay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacPayActualEnrolled = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegularVacationID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ProgramNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyAddress1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyCSZ = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhoneExtension = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblCertificate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line263 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtSpecialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label125 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line153 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblAgreement = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAddress1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label134 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label136 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblStopDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblCertificateRedeemable = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line147 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line148 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line149 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblCertificateNontransferrable = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSchedule = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblScheduleID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lnScheduleID = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtFullTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPartTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label452 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line453 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line454 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label449 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label451 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblAgreementRedeemable = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblAgreementNontransferrable = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lnStopDate = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line150 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtFamilyFeeEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFamilyFeeEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtProgramName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FeeRateType = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProgramNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.lblPayActualEnrolled = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblRateTypeCodes = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line369 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblRegularWeeklyTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRegularSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblVacationWeeklyTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtVacationSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label242 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderPayeeName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMemo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMemoOverRMR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label175 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label178 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line180 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line182 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label206 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label213 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label215 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label216 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line220 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line241 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtProviderTypeID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderPayeeNameLabel = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.chkAboveRMR = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkNonZeroCoPay = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkSiblingDiscount = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label197 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRegistrationMaterials = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPaidByAgency = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPaidByParent = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line225 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label288 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFeeDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line290 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.chkPaidByAgency = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkPaidByParent = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.subText = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.SpecialistLastNameSortHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SpecialistLastNameSortFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SpecialistFirstNameSortHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SpecialistFirstNameSortFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ParentLastNameSortHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ParentLastNameSortFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ParentFirstNameSortHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ParentFirstNameSortFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderPayeeNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderPayeeNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label127 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label128 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label130 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildDOB = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label132 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAge = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line143 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line144 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line145 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line146 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label240 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label294 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line295 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line304 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label325 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label327 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label305 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label306 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label307 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label303 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label326 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label375 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label376 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label429 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label413 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label414 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label415 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label416 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label417 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label418 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label419 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label420 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label421 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label430 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label352 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label353 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label354 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label357 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label358 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label359 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label368 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label322 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        CType(Me.txtNoDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegPayActualEnrolled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtREgWeekDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtREgRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegFullTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegPartTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegVariable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationWeekDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacFullTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacPartTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacVariable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegFullTimeCoPay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegPartTimeCoPay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacFullTimeCoPay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacPartTimeCoPay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacPayActualEnrolled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularVacationID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCSZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhoneExtension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCertificate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAgreement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label452, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label449, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label451, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAgreementRedeemable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAgreementNontransferrable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyFeeEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamilyFeeEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FeeRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPayActualEnrolled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRateTypeCodes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRegularWeeklyTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVacationWeeklyTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderPayeeName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMemoOverRMR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderTypeID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderPayeeNameLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAboveRMR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNonZeroCoPay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSiblingDiscount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegistrationMaterials, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPaidByAgency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPaidByParent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPaidByAgency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPaidByParent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildDOB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label240, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label294, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label325, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label306, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label307, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label375, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label376, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label429, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label413, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label414, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label415, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label416, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label417, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label418, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label419, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label420, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label421, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label430, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label352, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label353, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label354, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label357, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label358, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label359, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label322, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanShrink = True
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNoDetail, Me.txtRegPayActualEnrolled, Me.txtREgWeekDay, Me.txtRegularStartTime, Me.txtRegularStop, Me.txtRegularHours, Me.txtREgRateType, Me.txtRegFullTimeRate, Me.txtRegPartTimeRate, Me.txtRegVariable, Me.txtVacationWeekDay, Me.txtVacationStartTime, Me.txtVacationStop, Me.txtVacationHours, Me.txtVacationRateType, Me.txtVacFullTimeRate, Me.txtVacPartTimeRate, Me.txtVacVariable, Me.Line345, Me.Line346, Me.Line348, Me.txtRegFullTimeCoPay, Me.txtRegPartTimeCoPay, Me.txtVacFullTimeCoPay, Me.txtVacPartTimeCoPay, Me.txtVacPayActualEnrolled})
        Me.Detail.Height = 0.1667!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtNoDetail
        '
        Me.txtNoDetail.Height = 0.1666667!
        Me.txtNoDetail.Left = 0.0!
        Me.txtNoDetail.Name = "txtNoDetail"
        Me.txtNoDetail.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtNoDetail.Tag = ""
        Me.txtNoDetail.Text = "  No day or rate information has been entered for this schedule."
        Me.txtNoDetail.Top = 0.0!
        Me.txtNoDetail.Width = 7.958333!
        '
        'txtRegPayActualEnrolled
        '
        Me.txtRegPayActualEnrolled.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegPayActualEnrolled.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegPayActualEnrolled.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegPayActualEnrolled.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegPayActualEnrolled.DataField = "RegularPayActualEnrolled"
        Me.txtRegPayActualEnrolled.Height = 0.1666667!
        Me.txtRegPayActualEnrolled.Left = 0.02083333!
        Me.txtRegPayActualEnrolled.Name = "txtRegPayActualEnrolled"
        Me.txtRegPayActualEnrolled.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtRegPayActualEnrolled.Tag = ""
        Me.txtRegPayActualEnrolled.Text = "RegularPayActualEnrolled"
        Me.txtRegPayActualEnrolled.Top = 0.0!
        Me.txtRegPayActualEnrolled.Width = 0.1875!
        '
        'txtREgWeekDay
        '
        Me.txtREgWeekDay.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtREgWeekDay.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtREgWeekDay.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtREgWeekDay.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtREgWeekDay.DataField = "RegularWeekDay"
        Me.txtREgWeekDay.Height = 0.1666667!
        Me.txtREgWeekDay.Left = 0.78125!
        Me.txtREgWeekDay.Name = "txtREgWeekDay"
        Me.txtREgWeekDay.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.txtREgWeekDay.Tag = ""
        Me.txtREgWeekDay.Text = "RegularWeekDay"
        Me.txtREgWeekDay.Top = 0.0!
        Me.txtREgWeekDay.Width = 0.2909722!
        '
        'txtRegularStartTime
        '
        Me.txtRegularStartTime.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularStartTime.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularStartTime.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularStartTime.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularStartTime.DataField = "RegularStartTime"
        Me.txtRegularStartTime.Height = 0.1666667!
        Me.txtRegularStartTime.Left = 1.072917!
        Me.txtRegularStartTime.Name = "txtRegularStartTime"
        Me.txtRegularStartTime.OutputFormat = resources.GetString("txtRegularStartTime.OutputFormat")
        Me.txtRegularStartTime.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: right; ddo-char-set: 1"
        Me.txtRegularStartTime.Tag = ""
        Me.txtRegularStartTime.Text = "RegularStartTime"
        Me.txtRegularStartTime.Top = 0.0!
        Me.txtRegularStartTime.Width = 0.5!
        '
        'txtRegularStop
        '
        Me.txtRegularStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularStop.DataField = "RegularStopTime"
        Me.txtRegularStop.Height = 0.1666667!
        Me.txtRegularStop.Left = 1.572917!
        Me.txtRegularStop.Name = "txtRegularStop"
        Me.txtRegularStop.OutputFormat = resources.GetString("txtRegularStop.OutputFormat")
        Me.txtRegularStop.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: right; ddo-char-set: 1"
        Me.txtRegularStop.Tag = ""
        Me.txtRegularStop.Text = "RegularStopTime"
        Me.txtRegularStop.Top = 0.0!
        Me.txtRegularStop.Width = 0.5!
        '
        'txtRegularHours
        '
        Me.txtRegularHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularHours.DataField = "RegularHours"
        Me.txtRegularHours.Height = 0.1666667!
        Me.txtRegularHours.Left = 2.072917!
        Me.txtRegularHours.Name = "txtRegularHours"
        Me.txtRegularHours.OutputFormat = resources.GetString("txtRegularHours.OutputFormat")
        Me.txtRegularHours.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtRegularHours.Tag = ""
        Me.txtRegularHours.Text = "RegularHours"
        Me.txtRegularHours.Top = 0.0!
        Me.txtRegularHours.Width = 0.34375!
        '
        'txtREgRateType
        '
        Me.txtREgRateType.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtREgRateType.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtREgRateType.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtREgRateType.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtREgRateType.DataField = "RegularRateType"
        Me.txtREgRateType.Height = 0.1666667!
        Me.txtREgRateType.Left = 0.4583333!
        Me.txtREgRateType.Name = "txtREgRateType"
        Me.txtREgRateType.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.txtREgRateType.Tag = ""
        Me.txtREgRateType.Text = "RegularRateType"
        Me.txtREgRateType.Top = 0.0!
        Me.txtREgRateType.Width = 0.3229167!
        '
        'txtRegFullTimeRate
        '
        Me.txtRegFullTimeRate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegFullTimeRate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegFullTimeRate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegFullTimeRate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegFullTimeRate.DataField = "RegularFullTimeRate"
        Me.txtRegFullTimeRate.Height = 0.1666667!
        Me.txtRegFullTimeRate.Left = 2.416667!
        Me.txtRegFullTimeRate.Name = "txtRegFullTimeRate"
        Me.txtRegFullTimeRate.OutputFormat = resources.GetString("txtRegFullTimeRate.OutputFormat")
        Me.txtRegFullTimeRate.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtRegFullTimeRate.Tag = ""
        Me.txtRegFullTimeRate.Text = "RegularFullTimeRate"
        Me.txtRegFullTimeRate.Top = 0.0!
        Me.txtRegFullTimeRate.Width = 0.375!
        '
        'txtRegPartTimeRate
        '
        Me.txtRegPartTimeRate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegPartTimeRate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegPartTimeRate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegPartTimeRate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegPartTimeRate.DataField = "RegularPartTimeRate"
        Me.txtRegPartTimeRate.Height = 0.1666667!
        Me.txtRegPartTimeRate.Left = 2.791667!
        Me.txtRegPartTimeRate.Name = "txtRegPartTimeRate"
        Me.txtRegPartTimeRate.OutputFormat = resources.GetString("txtRegPartTimeRate.OutputFormat")
        Me.txtRegPartTimeRate.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtRegPartTimeRate.Tag = ""
        Me.txtRegPartTimeRate.Text = "RegularPartTimeRate"
        Me.txtRegPartTimeRate.Top = 0.0!
        Me.txtRegPartTimeRate.Width = 0.3743055!
        '
        'txtRegVariable
        '
        Me.txtRegVariable.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegVariable.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegVariable.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegVariable.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegVariable.DataField = "RegularVariable"
        Me.txtRegVariable.Height = 0.1666667!
        Me.txtRegVariable.Left = 0.2083333!
        Me.txtRegVariable.Name = "txtRegVariable"
        Me.txtRegVariable.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.txtRegVariable.Tag = ""
        Me.txtRegVariable.Text = "RegularVariable"
        Me.txtRegVariable.Top = 0.0!
        Me.txtRegVariable.Width = 0.25!
        '
        'txtVacationWeekDay
        '
        Me.txtVacationWeekDay.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationWeekDay.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationWeekDay.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationWeekDay.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationWeekDay.DataField = "VacationWeekDay"
        Me.txtVacationWeekDay.Height = 0.1666667!
        Me.txtVacationWeekDay.Left = 4.78125!
        Me.txtVacationWeekDay.Name = "txtVacationWeekDay"
        Me.txtVacationWeekDay.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtVacationWeekDay.Tag = ""
        Me.txtVacationWeekDay.Text = "VacationWeekDay"
        Me.txtVacationWeekDay.Top = 0.0!
        Me.txtVacationWeekDay.Width = 0.2909722!
        '
        'txtVacationStartTime
        '
        Me.txtVacationStartTime.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationStartTime.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationStartTime.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationStartTime.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationStartTime.DataField = "VacationStartTime"
        Me.txtVacationStartTime.Height = 0.1666667!
        Me.txtVacationStartTime.Left = 5.072917!
        Me.txtVacationStartTime.Name = "txtVacationStartTime"
        Me.txtVacationStartTime.OutputFormat = resources.GetString("txtVacationStartTime.OutputFormat")
        Me.txtVacationStartTime.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: right; ddo-char-set: 1"
        Me.txtVacationStartTime.Tag = ""
        Me.txtVacationStartTime.Text = "VacationStartTime"
        Me.txtVacationStartTime.Top = 0.0!
        Me.txtVacationStartTime.Width = 0.5!
        '
        'txtVacationStop
        '
        Me.txtVacationStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationStop.DataField = "VacationStopTime"
        Me.txtVacationStop.Height = 0.1666667!
        Me.txtVacationStop.Left = 5.572917!
        Me.txtVacationStop.Name = "txtVacationStop"
        Me.txtVacationStop.OutputFormat = resources.GetString("txtVacationStop.OutputFormat")
        Me.txtVacationStop.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: right; ddo-char-set: 1"
        Me.txtVacationStop.Tag = ""
        Me.txtVacationStop.Text = "VacationStopTime"
        Me.txtVacationStop.Top = 0.0!
        Me.txtVacationStop.Width = 0.5!
        '
        'txtVacationHours
        '
        Me.txtVacationHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationHours.DataField = "VacationHours"
        Me.txtVacationHours.Height = 0.1666667!
        Me.txtVacationHours.Left = 6.072917!
        Me.txtVacationHours.Name = "txtVacationHours"
        Me.txtVacationHours.OutputFormat = resources.GetString("txtVacationHours.OutputFormat")
        Me.txtVacationHours.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtVacationHours.Tag = ""
        Me.txtVacationHours.Text = "VacationHours"
        Me.txtVacationHours.Top = 0.0!
        Me.txtVacationHours.Width = 0.3423611!
        '
        'txtVacationRateType
        '
        Me.txtVacationRateType.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationRateType.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationRateType.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationRateType.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationRateType.DataField = "VacationRateType"
        Me.txtVacationRateType.Height = 0.1666667!
        Me.txtVacationRateType.Left = 4.458333!
        Me.txtVacationRateType.Name = "txtVacationRateType"
        Me.txtVacationRateType.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtVacationRateType.Tag = ""
        Me.txtVacationRateType.Text = "VacationRateType"
        Me.txtVacationRateType.Top = 0.0!
        Me.txtVacationRateType.Width = 0.3229167!
        '
        'txtVacFullTimeRate
        '
        Me.txtVacFullTimeRate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacFullTimeRate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacFullTimeRate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacFullTimeRate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacFullTimeRate.DataField = "VacationFullTimeRate"
        Me.txtVacFullTimeRate.Height = 0.1666667!
        Me.txtVacFullTimeRate.Left = 6.416667!
        Me.txtVacFullTimeRate.Name = "txtVacFullTimeRate"
        Me.txtVacFullTimeRate.OutputFormat = resources.GetString("txtVacFullTimeRate.OutputFormat")
        Me.txtVacFullTimeRate.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtVacFullTimeRate.Tag = ""
        Me.txtVacFullTimeRate.Text = "VacationFullTimeRate"
        Me.txtVacFullTimeRate.Top = 0.0!
        Me.txtVacFullTimeRate.Width = 0.375!
        '
        'txtVacPartTimeRate
        '
        Me.txtVacPartTimeRate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacPartTimeRate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacPartTimeRate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacPartTimeRate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacPartTimeRate.DataField = "VacationPartTimeRate"
        Me.txtVacPartTimeRate.Height = 0.1666667!
        Me.txtVacPartTimeRate.Left = 6.791667!
        Me.txtVacPartTimeRate.Name = "txtVacPartTimeRate"
        Me.txtVacPartTimeRate.OutputFormat = resources.GetString("txtVacPartTimeRate.OutputFormat")
        Me.txtVacPartTimeRate.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtVacPartTimeRate.Tag = ""
        Me.txtVacPartTimeRate.Text = "VacationPartTimeRate"
        Me.txtVacPartTimeRate.Top = 0.0!
        Me.txtVacPartTimeRate.Width = 0.375!
        '
        'txtVacVariable
        '
        Me.txtVacVariable.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacVariable.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacVariable.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacVariable.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacVariable.DataField = "VacationVariable"
        Me.txtVacVariable.Height = 0.1666667!
        Me.txtVacVariable.Left = 4.208333!
        Me.txtVacVariable.Name = "txtVacVariable"
        Me.txtVacVariable.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.txtVacVariable.Tag = ""
        Me.txtVacVariable.Text = "VacationVariable"
        Me.txtVacVariable.Top = 0.0!
        Me.txtVacVariable.Width = 0.25!
        '
        'Line345
        '
        Me.Line345.Height = 0.1666667!
        Me.Line345.Left = 4.0!
        Me.Line345.LineWeight = 2.0!
        Me.Line345.Name = "Line345"
        Me.Line345.Tag = ""
        Me.Line345.Top = 0.0!
        Me.Line345.Width = 0.0!
        Me.Line345.X1 = 4.0!
        Me.Line345.X2 = 4.0!
        Me.Line345.Y1 = 0.0!
        Me.Line345.Y2 = 0.1666667!
        '
        'Line346
        '
        Me.Line346.Height = 0.1666667!
        Me.Line346.Left = 8.0!
        Me.Line346.LineWeight = 2.0!
        Me.Line346.Name = "Line346"
        Me.Line346.Tag = ""
        Me.Line346.Top = 0.0!
        Me.Line346.Width = 0.0!
        Me.Line346.X1 = 8.0!
        Me.Line346.X2 = 8.0!
        Me.Line346.Y1 = 0.0!
        Me.Line346.Y2 = 0.1666667!
        '
        'Line348
        '
        Me.Line348.Height = 0.1666667!
        Me.Line348.Left = 0.0!
        Me.Line348.LineWeight = 2.0!
        Me.Line348.Name = "Line348"
        Me.Line348.Tag = ""
        Me.Line348.Top = 0.0!
        Me.Line348.Width = 0.0!
        Me.Line348.X1 = 0.0!
        Me.Line348.X2 = 0.0!
        Me.Line348.Y1 = 0.0!
        Me.Line348.Y2 = 0.1666667!
        '
        'txtRegFullTimeCoPay
        '
        Me.txtRegFullTimeCoPay.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegFullTimeCoPay.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegFullTimeCoPay.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegFullTimeCoPay.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegFullTimeCoPay.DataField = "RegularFullTimeCoPay"
        Me.txtRegFullTimeCoPay.Height = 0.1666667!
        Me.txtRegFullTimeCoPay.Left = 3.166667!
        Me.txtRegFullTimeCoPay.Name = "txtRegFullTimeCoPay"
        Me.txtRegFullTimeCoPay.OutputFormat = resources.GetString("txtRegFullTimeCoPay.OutputFormat")
        Me.txtRegFullTimeCoPay.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtRegFullTimeCoPay.Tag = ""
        Me.txtRegFullTimeCoPay.Text = "RegularFullTimeCoPay"
        Me.txtRegFullTimeCoPay.Top = 0.0!
        Me.txtRegFullTimeCoPay.Width = 0.4166667!
        '
        'txtRegPartTimeCoPay
        '
        Me.txtRegPartTimeCoPay.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
End Class

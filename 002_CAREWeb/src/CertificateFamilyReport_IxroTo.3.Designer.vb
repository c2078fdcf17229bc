Partial Class CertificateFamilyReport_IxroTo
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CertificateFamilyReport_IxroTo))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox16 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.txtRegularRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegularWeeklyHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegularFullTimeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegularPartTimeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line319 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtRegularScheduleDetailID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label326 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label327 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line78 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtVacationRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationWeeklyHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationFullTimeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationPartTimeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label404 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label405 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line456 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtVacationScheduleDetailID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox11 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox12 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox13 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox14 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox15 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Label446 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblAmendment = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblCertificate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line263 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtSpecialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label125 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line153 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtSpecialistExt = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label425 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line426 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.lblAmendmentText = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.subText = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.lnCaseManager = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lnApproval = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblCaseManager = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblApproval = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblCaseManagerDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblApprovalDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ScheduleIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.lblRegularSchedule = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label389 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label325 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label305 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label303 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label429 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line265 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label333 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label335 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label341 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label342 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label343 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label344 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label345 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label346 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line322 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label377 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label378 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label379 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label382 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label383 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label384 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label385 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label386 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label387 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label388 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label406 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label410 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label337 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgramCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line373 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ScheduleIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label206 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label215 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSchedule = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label302 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line303 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label197 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRegistrationMaterials = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line225 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label288 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFeeDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line290 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtMemo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label428 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line432 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line469 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CheckBox17 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAddress1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label134 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label152 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line149 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line150 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lnStopDate = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label357 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line358 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line360 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtTelephoneNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label365 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line366 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label175 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label178 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line180 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line182 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label216 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line241 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblProviderName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPayeeName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line375 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label376 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label418 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderPhoneNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line420 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label421 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderMailingAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line423 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line430 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ParentNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ParentNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularWeeklyHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularFullTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularPartTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularScheduleDetailID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationWeeklyHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationFullTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationPartTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label404, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label405, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationScheduleDetailID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label446, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAmendment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCertificate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistExt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label425, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAmendmentText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCaseManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblApproval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCaseManagerDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblApprovalDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRegularSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label389, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label325, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label429, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label333, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label335, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label341, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label342, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label343, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label344, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label346, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label377, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label378, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label379, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label382, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label384, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label385, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label386, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label387, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label388, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label406, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label410, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildDOB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label337, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label302, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegistrationMaterials, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label428, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label357, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelephoneNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayeeName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label376, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label418, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderPhoneNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label421, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderMailingAddress, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.CheckBox1, Me.CheckBox8, Me.CheckBox16, Me.CheckBox9, Me.txtRegularRateType, Me.txtRegularWeeklyHours, Me.txtRegularFullTimeRate, Me.txtRegularPartTimeRate, Me.Line319, Me.txtRegularScheduleDetailID, Me.Label326, Me.Label327, Me.Line78, Me.txtVacationRateType, Me.txtVacationWeeklyHours, Me.txtVacationFullTimeRate, Me.txtVacationPartTimeRate, Me.Label404, Me.Label405, Me.Line456, Me.txtVacationScheduleDetailID, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox10, Me.CheckBox11, Me.CheckBox12, Me.CheckBox13, Me.CheckBox14, Me.CheckBox15, Me.Line1, Me.Line4, Me.Line5})
        Me.Detail.Height = 0.3333334!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'CheckBox1
        '
        Me.CheckBox1.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox1.DataField = "VacationVariable"
        Me.CheckBox1.Height = 0.167!
        Me.CheckBox1.Left = 3.937!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 0.0!
        Me.CheckBox1.Width = 0.25!
        '
        'CheckBox8
        '
        Me.CheckBox8.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox8.DataField = "VacationSaturday"
        Me.CheckBox8.Height = 0.167!
        Me.CheckBox8.Left = 5.187!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = ""
        Me.CheckBox8.Top = 0.0!
        Me.CheckBox8.Width = 0.1669998!
        '
        'CheckBox16
        '
        Me.CheckBox16.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox16.DataField = "RegularSaturday"
        Me.CheckBox16.Height = 0.167!
        Me.CheckBox16.Left = 1.25!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Style = ""
        Me.CheckBox16.Text = ""
        Me.CheckBox16.Top = 0.0!
        Me.CheckBox16.Width = 0.1669998!
        '
        'CheckBox9
        '
        Me.CheckBox9.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox9.DataField = "RegularVariable"
        Me.CheckBox9.Height = 0.167!
        Me.CheckBox9.Left = 0.0!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = ""
        Me.CheckBox9.Top = 0.0!
        Me.CheckBox9.Width = 0.25!
        '
        'txtRegularRateType
        '
        Me.txtRegularRateType.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularRateType.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularRateType.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularRateType.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularRateType.DataField = "RegularRateType"
        Me.txtRegularRateType.Height = 0.1666667!
        Me.txtRegularRateType.Left = 2.083333!
        Me.txtRegularRateType.Name = "txtRegularRateType"
        Me.txtRegularRateType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtRegularRateType.Tag = ""
        Me.txtRegularRateType.Text = "RegularRateType"
        Me.txtRegularRateType.Top = 0.0!
        Me.txtRegularRateType.Width = 0.9926672!
        '
        'txtRegularWeeklyHours
        '
        Me.txtRegularWeeklyHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularWeeklyHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularWeeklyHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularWeeklyHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularWeeklyHours.DataField = "RegularWeeklyHours"
        Me.txtRegularWeeklyHours.Height = 0.1666667!
        Me.txtRegularWeeklyHours.Left = 1.417!
        Me.txtRegularWeeklyHours.Name = "txtRegularWeeklyHours"
        Me.txtRegularWeeklyHours.OutputFormat = resources.GetString("txtRegularWeeklyHours.OutputFormat")
        Me.txtRegularWeeklyHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        Me.txtRegularWeeklyHours.Tag = ""
        Me.txtRegularWeeklyHours.Text = "RegularWeeklyHours"
        Me.txtRegularWeeklyHours.Top = 0.0!
        Me.txtRegularWeeklyHours.Width = 0.6663332!
        '
        'txtRegularFullTimeRate
        '
        Me.txtRegularFullTimeRate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularFullTimeRate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularFullTimeRate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularFullTimeRate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularFullTimeRate.DataField = "RegularFullTimeRate"
        Me.txtRegularFullTimeRate.Height = 0.1666667!
        Me.txtRegularFullTimeRate.Left = 3.284334!
        Me.txtRegularFullTimeRate.Name = "txtRegularFullTimeRate"
        Me.txtRegularFullTimeRate.OutputFormat = resources.GetString("txtRegularFullTimeRate.OutputFormat")
        Me.txtRegularFullTimeRate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        Me.txtRegularFullTimeRate.Tag = ""
        Me.txtRegularFullTimeRate.Text = "RegularFullTimeRate"
        Me.txtRegularFullTimeRate.Top = 0.0!
        Me.txtRegularFullTimeRate.Width = 0.6526664!
        '
        'txtRegularPartTimeRate
        '
        Me.txtRegularPartTimeRate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularPartTimeRate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularPartTimeRate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularPartTimeRate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularPartTimeRate.DataField = "RegularPartTimeRate"
        Me.txtRegularPartTimeRate.Height = 0.1666667!
        Me.txtRegularPartTimeRate.Left = 3.284334!
        Me.txtRegularPartTimeRate.Name = "txtRegularPartTimeRate"
        Me.txtRegularPartTimeRate.OutputFormat = resources.GetString("txtRegularPartTimeRate.OutputFormat")
        Me.txtRegularPartTimeRate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        Me.txtRegularPartTimeRate.Tag = ""
        Me.txtRegularPartTimeRate.Text = "RegularPartTimeRate"
        Me.txtRegularPartTimeRate.Top = 0.1666667!
        Me.txtRegularPartTimeRate.Width = 0.6526664!
        '
        'Line319
        '
        Me.Line319.Height = 0.3326389!
        Me.Line319.Left = 0.0!
        Me.Line319.LineWeight = 2.0!
        Me.Line319.Name = "Line319"
        Me.Line319.Tag = ""
        Me.Line319.Top = 0.0!
        Me.Line319.Width = 0.0!
        Me.Line319.X1 = 0.0!
        Me.Line319.X2 = 0.0!
        Me.Line319.Y1 = 0.0!
        Me.Line319.Y2 = 0.3326389!
        '
        'txtRegularScheduleDetailID
        '
        Me.txtRegularScheduleDetailID.DataField = "RegularScheduleDetailID"
        Me.txtRegularScheduleDetailID.Height = 0.1458333!
        Me.txtRegularScheduleDetailID.Left = 1.125!
        Me.txtRegularScheduleDetailID.Name = "txtRegularScheduleDetailID"
        Me.txtRegularScheduleDetailID.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text-al" &
    "ign: left; ddo-char-set: 1"
        Me.txtRegularScheduleDetailID.Tag = ""
        Me.txtRegularScheduleDetailID.Text = "RegularScheduleDetailID"
        Me.txtRegularScheduleDetailID.Top = 0.1666667!
        Me.txtRegularScheduleDetailID.Visible = False
        Me.txtRegularScheduleDetailID.Width = 0.1666667!
        '
        'Label326
        '
        Me.Label326.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label326.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label326.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label326.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label326.Height = 0.1666667!
        Me.Label326.HyperLink = Nothing
        Me.Label326.Left = 3.076!
        Me.Label326.Name = "Label326"
        Me.Label326.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label326.Tag = "DetachedLabel"
        Me.Label326.Text = "FT"
        Me.Label326.Top = 0.0!
        Me.Label326.Width = 0.2083333!
        '
        'Label327
        '
        Me.Label327.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label327.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label327.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label327.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label327.Height = 0.1666667!
        Me.Label327.HyperLink = Nothing
        Me.Label327.Left = 3.076!
        Me.Label327.Name = "Label327"
        Me.Label327.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label327.Tag = "DetachedLabel"
        Me.Label327.Text = "PT"
        Me.Label327.Top = 0.1666667!
        Me.Label327.Width = 0.2083333!
        '
        'Line78
        '
        Me.Line78.Height = 0.3333333!
        Me.Line78.Left = 3.937!
        Me.Line78.LineWeight = 2.0!
        Me.Line78.Name = "Line78"
        Me.Line78.Tag = ""
        Me.Line78.Top = 0.0!
        Me.Line78.Width = 0.0!
        Me.Line78.X1 = 3.937!
        Me.Line78.X2 = 3.937!
        Me.Line78.Y1 = 0.0!
        Me.Line78.Y2 = 0.3333333!
        '
        'txtVacationRateType
        '
        Me.txtVacationRateType.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationRateType.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationRateType.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationRateType.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationRateType.DataField = "VacationRateType"
        Me.txtVacationRateType.Height = 0.1666667!
        Me.txtVacationRateType.Left = 6.020833!
        Me.txtVacationRateType.Name = "txtVacationRateType"
        Me.txtVacationRateType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtVacationRateType.Tag = ""
        Me.txtVacationRateType.Text = "VacationRateType"
        Me.txtVacationRateType.Top = 0.0!
        Me.txtVacationRateType.Width = 1.063167!
        '
        'txtVacationWeeklyHours
        '
        Me.txtVacationWeeklyHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationWeeklyHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationWeeklyHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationWeeklyHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationWeeklyHours.DataField = "VacationWeeklyHours"
        Me.txtVacationWeeklyHours.Height = 0.1666667!
        Me.txtVacationWeeklyHours.Left = 5.354!
        Me.txtVacationWeeklyHours.Name = "txtVacationWeeklyHours"
        Me.txtVacationWeeklyHours.OutputFormat = resources.GetString("txtVacationWeeklyHours.OutputFormat")
        Me.txtVacationWeeklyHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        Me.txtVacationWeeklyHours.Tag = ""
        Me.txtVacationWeeklyHours.Text = "VacationWeeklyHours"
        Me.txtVacationWeeklyHours.Top = 0.0!
        Me.txtVacationWeeklyHours.Width = 0.6668334!
        '
        'txtVacationFullTimeRate
        '
        Me.txtVacationFullTimeRate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationFullTimeRate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationFullTimeRate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationFullTimeRate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationFullTimeRate.DataField = "VacationFullTimeRate"
        Me.txtVacationFullTimeRate.Height = 0.1666667!
        Me.txtVacationFullTimeRate.Left = 7.292334!
        Me.txtVacationFullTimeRate.Name = "txtVacationFullTimeRate"
        Me.txtVacationFullTimeRate.OutputFormat = resources.GetString("txtVacationFullTimeRate.OutputFormat")
        Me.txtVacationFullTimeRate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        Me.txtVacationFullTimeRate.Tag = ""
        Me.txtVacationFullTimeRate.Text = "VacationFullTimeRate"
        Me.txtVacationFullTimeRate.Top = 0.0!
        Me.txtVacationFullTimeRate.Width = 0.6458333!
        '
        'txtVacationPartTimeRate
        '
        Me.txtVacationPartTimeRate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationPartTimeRate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationPartTimeRate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationPartTimeRate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationPartTimeRate.DataField = "VacationPartTimeRate"
        Me.txtVacationPartTimeRate.Height = 0.1666667!
        Me.txtVacationPartTimeRate.Left = 7.292334!
        Me.txtVacationPartTimeRate.Name = "txtVacationPartTimeRate"
        Me.txtVacationPartTimeRate.OutputFormat = resources.GetString("txtVacationPartTimeRate.OutputFormat")
        Me.txtVacationPartTimeRate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        Me.txtVacationPartTimeRate.Tag = ""
        Me.txtVacationPartTimeRate.Text = "VacationPartTimeRate"
        Me.txtVacationPartTimeRate.Top = 0.1666667!
        Me.txtVacationPartTimeRate.Width = 0.6458333!
        '
        'Label404
        '
        Me.Label404.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label404.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label404.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label404.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label404.Height = 0.1666667!
        Me.Label404.HyperLink = Nothing
        Me.Label404.Left = 7.084!
        Me.Label404.Name = "Label404"
        Me.Label404.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label404.Tag = "DetachedLabel"
        Me.Label404.Text = "FT"
        Me.Label404.Top = 0.0!
        Me.Label404.Width = 0.2083333!
        '
        'Label405
        '
        Me.Label405.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label405.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label405.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label405.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label405.Height = 0.1666667!
        Me.Label405.HyperLink = Nothing
        Me.Label405.Left = 7.084!
        Me.Label405.Name = "Label405"
        Me.Label405.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label405.Tag = "DetachedLabel"
        Me.Label405.Text = "PT"
        Me.Label405.Top = 0.1666667!
        Me.Label405.Width = 0.2083333!
        '
        'Line456
        '
        Me.Line456.Height = 0.3326389!
        Me.Line456.Left = 7.9375!
        Me.Line456.LineWeight = 2.0!
        Me.Line456.Name = "Line456"
        Me.Line456.Tag = ""
        Me.Line456.Top = 0.0!
        Me.Line456.Width = 0.0!
        Me.Line456.X1 = 7.9375!
        Me.Line456.X2 = 7.9375!
        Me.Line456.Y1 = 0.0!
        Me.Line456.Y2 = 0.3326389!
        '
        'txtVacationScheduleDetailID
        '
        Me.txtVacationScheduleDetailID.DataField = "VacationScheduleDetailID"
        Me.txtVacationScheduleDetailID.Height = 0.1458333!
        Me.txtVacationScheduleDetailID.Left = 4.666667!
        Me.txtVacationScheduleDetailID.Name = "txtVacationScheduleDetailID"
        Me.txtVacationScheduleDetailID.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text-al" &
    "ign: left; ddo-char-set: 1"
        Me.txtVacationScheduleDetailID.Tag = ""
        Me.txtVacationScheduleDetailID.Text = "VacationScheduleDetailID"
        Me.txtVacationScheduleDetailID.Top = 0.1666667!
        Me.txtVacationScheduleDetailID.Visible = False
        Me.txtVacationScheduleDetailID.Width = 0.1666667!
        '
        'CheckBox2
        '
        Me.CheckBox2.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox2.DataField = "VacationSunday"
        Me.CheckBox2.Height = 0.167!
        Me.CheckBox2.Left = 4.187!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Top = 0.0!
        Me.CheckBox2.Width = 0.1669998!
        '
        'CheckBox3
        '
        Me.CheckBox3.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox3.DataField = "VacationMonday"
        Me.CheckBox3.Height = 0.167!
        Me.CheckBox3.Left = 4.354!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = ""
        Me.CheckBox3.Top = 0.0!
        Me.CheckBox3.Width = 0.1669998!
        '
        'CheckBox4
        '
        Me.CheckBox4.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox4.DataField = "VacationTuesday"
        Me.CheckBox4.Height = 0.167!
        Me.CheckBox4.Left = 4.52!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = ""
        Me.CheckBox4.Top = 0.0!
        Me.CheckBox4.Width = 0.1669998!
        '
        'CheckBox5
        '
        Me.CheckBox5.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox5.DataField = "VacationWednesday"
        Me.CheckBox5.Height = 0.167!
        Me.CheckBox5.Left = 4.687!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = ""
        Me.CheckBox5.Top = 0.0!
        Me.CheckBox5.Width = 0.1669998!
        '
        'CheckBox6
        '
        Me.CheckBox6.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox6.DataField = "VacationThursday"
        Me.CheckBox6.Height = 0.167!
        Me.CheckBox6.Left = 4.854!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = ""
        Me.CheckBox6.Top = 0.0!
        Me.CheckBox6.Width = 0.1669998!
        '
        'CheckBox7
        '
        Me.CheckBox7.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox7.DataField = "VacationFriday"
        Me.CheckBox7.Height = 0.167!
        Me.CheckBox7.Left = 5.02!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = ""
        Me.CheckBox7.Top = 0.0!
        Me.CheckBox7.Width = 0.1669998!
        '
        'CheckBox10
        '
        Me.CheckBox10.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox10.DataField = "RegularSunday"
        Me.CheckBox10.Height = 0.167!
        Me.CheckBox10.Left = 0.25!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = ""
        Me.CheckBox10.Top = 0.0!
        Me.CheckBox10.Width = 0.1669998!
        '
        'CheckBox11
        '
        Me.CheckBox11.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox11.DataField = "RegularMonday"
        Me.CheckBox11.Height = 0.167!
        Me.CheckBox11.Left = 0.4169998!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Text = ""
        Me.CheckBox11.Top = 0.0!
        Me.CheckBox11.Width = 0.1669998!
        '
        'CheckBox12
        '
        Me.CheckBox12.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox12.DataField = "RegularTuesday"
        Me.CheckBox12.Height = 0.167!
        Me.CheckBox12.Left = 0.5830002!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = ""
        Me.CheckBox12.Top = 0.0!
        Me.CheckBox12.Width = 0.1669998!
        '
        'CheckBox13
        '
        Me.CheckBox13.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox13.DataField = "RegularWednesday"
        Me.CheckBox13.Height = 0.167!
        Me.CheckBox13.Left = 0.75!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = ""
        Me.CheckBox13.Top = 0.0!
        Me.CheckBox13.Width = 0.1669998!
        '
        'CheckBox14
        '
        Me.CheckBox14.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox14.DataField = "RegularThursday"
        Me.CheckBox14.Height = 0.167!
        Me.CheckBox14.Left = 0.9169998!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = ""
        Me.CheckBox14.Top = 0.0!
        Me.CheckBox14.Width = 0.1669998!
        '
        'CheckBox15
        '
        Me.CheckBox15.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox15.DataField = "RegularFriday"
        Me.CheckBox15.Height = 0.167!
        Me.CheckBox15.Left = 1.083001!
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Style = ""
        Me.CheckBox15.Text = ""
        Me.CheckBox15.Top = 0.0!
        Me.CheckBox15.Width = 0.1669998!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 3.937!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.167!
        Me.Line1.Width = 1.5!
        Me.Line1.X1 = 3.937!
        Me.Line1.X2 = 5.437!
        Me.Line1.Y1 = 0.167!
        Me.Line1.Y2 = 0.167!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.0!
        Me.Line4.LineWeight = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0.167!
        Me.Line4.Width = 1.5!
        Me.Line4.X1 = 0.0!
        Me.Line4.X2 = 1.5!
        Me.Line4.Y1 = 0.167!
        Me.Line4.Y2 = 0.167!
        '
        'Line5
        '
        Me.Line5.Height = 0.167!
        Me.Line5.Left = 0.2499998!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 1.490116E-08!
        Me.Line5.Width = 1.937151E-07!
        Me.Line5.X1 = 0.25!
        Me.Line5.X2 = 0.2499998!
        Me.Line5.Y1 = 0.167!
        Me.Line5.Y2 = 1.490116E-08!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label446, Me.ReportInfo1, Me.ReportInfo2})
        Me.PageFooter.Height = 0.2916667!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label446
        '
        Me.Label446.Height = 0.1666667!
        Me.Label446.HyperLink = Nothing
        Me.Label446.Left = 6.344!
        Me.Label446.Name = "Label446"
        Me.Label446.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set" &
    ": 1"
        Me.Label446.Tag = ""
        Me.Label446.Text = "Print Date:"
        Me.Label446.Top = 0.0!
        Me.Label446.Width = 0.5833335!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "CDC 181 P. {PageNumber} (1/98)"
        Me.ReportInfo1.Height = 0.1979167!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-family: Times New Roman; font-size: 9pt"
        Me.ReportInfo1.Top = -3.72529E-09!
        Me.ReportInfo1.Width = 2.448!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "{RunDateTime:M/d/yyyy}"
        Me.ReportInfo2.Height = 0.166!
        Me.ReportInfo2.Left = 6.969!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 0.9679999!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblCertificate, Me.lblAmendment, Me.txtAgencyName, Me.txtAgencyPhone, Me.txtAgencyAddress, Me.Line263, Me.txtSpecialist, Me.Label125, Me.Line153, Me.txtSpecialistExt, Me.Label425, Me.Line426, Me.LogoImage})
        Me.ReportHeader.Height = 1.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblAmendment
        '
        Me.lblAmendment.Height = 0.3333333!
        Me.lblAmendment.HyperLink = Nothing
        Me.lblAmendment.Left = 0.0!
        Me.lblAmendment.Name = "lblAmendment"
        Me.lblAmendment.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: center"
        Me.lblAmendment.Tag = ""
        Me.lblAmendment.Text = "CHILD CARE CERTIFICATE AMENDMENT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblAmendment.Top = 0.6666667!
        Me.lblAmendment.Width = 7.916667!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.2083333!
        Me.txtAgencyName.Left = 0.0!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.0!
        Me.txtAgencyName.Width = 7.917!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.2083333!
        Me.txtAgencyPhone.Left = 0.04166667!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = "AgencyPhone"
        Me.txtAgencyPhone.Top = 0.4166667!
        Me.txtAgencyPhone.Width = 7.875334!
        '
        'lblCertificate
        '
        Me.lblCertificate.Height = 0.3333333!
        Me.lblCertificate.HyperLink = Nothing
        Me.lblCertificate.Left = 0.0!
        Me.lblCertificate.Name = "lblCertificate"
        Me.lblCertificate.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: center"
        Me.lblCertificate.Tag = ""
        Me.lblCertificate.Text = "CHILD CARE SERVICE CERTIFICATE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "
        Me.lblCertificate.Top = 0.6666667!
        Me.lblCertificate.Width = 7.916667!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyAddress"
        Me.txtAgencyAddress.Height = 0.2083333!
        Me.txtAgencyAddress.Left = 0.0!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = "AgencyAddress"
        Me.txtAgencyAddress.Top = 0.2083333!
        Me.txtAgencyAddress.Width = 7.917!
        '
        'Line263
        '
        Me.Line263.Height = 0.01041669!
        Me.Line263.Left = 0.04166667!
        Me.Line263.LineWeight = 3.0!
        Me.Line263.Name = "Line263"
        Me.Line263.Tag = ""
        Me.Line263.Top = 0.6458333!
        Me.Line263.Width = 7.90625!
        Me.Line263.X1 = 0.04166667!
        Me.Line263.X2 = 7.947917!
        Me.Line263.Y1 = 0.6458333!
        Me.Line263.Y2 = 0.65625!
        '
        'txtSpecialist
        '
        Me.txtSpecialist.DataField = "SpecialistName"
        Me.txtSpecialist.Height = 0.15625!
        Me.txtSpecialist.Left = 5.625!
        Me.txtSpecialist.Name = "txtSpecialist"
        Me.txtSpecialist.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtSpecialist.Tag = ""
        Me.txtSpecialist.Text = "SpecialistName"
        Me.txtSpecialist.Top = 0.4270833!
        Me.txtSpecialist.Width = 1.604167!
        '
        'Label125
        '
        Me.Label125.Height = 0.15625!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 5.041667!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label125.Tag = ""
        Me.Label125.Text = "Specialist:"
        Me.Label125.Top = 0.4270833!
        Me.Label125.Width = 0.5416667!
        '
        'Line153
        '
        Me.Line153.Height = 0.0!
        Me.Line153.Left = 5.614583!
        Me.Line153.LineWeight = 0.0!
        Me.Line153.Name = "Line153"
        Me.Line153.Tag = ""
        Me.Line153.Top = 0.59375!
        Me.Line153.Width = 1.614584!
        Me.Line153.X1 = 5.614583!
        Me.Line153.X2 = 7.229167!
        Me.Line153.Y1 = 0.59375!
        Me.Line153.Y2 = 0.59375!
        '
        'txtSpecialistExt
        '
        Me.txtSpecialistExt.DataField = "SpecialistExtension"
        Me.txtSpecialistExt.Height = 0.15625!
        Me.txtSpecialistExt.Left = 7.541667!
        Me.txtSpecialistExt.Name = "txtSpecialistExt"
        Me.txtSpecialistExt.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtSpecialistExt.Tag = ""
        Me.txtSpecialistExt.Text = "SpecialistExtension"
        Me.txtSpecialistExt.Top = 0.4270833!
        Me.txtSpecialistExt.Width = 0.375!
        '
        'Label425
        '
        Me.Label425.Height = 0.15625!
        Me.Label425.HyperLink = Nothing
        Me.Label425.Left = 7.25!
        Me.Label425.Name = "Label425"
        Me.Label425.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label425.Tag = ""
        Me.Label425.Text = "Ext:"
        Me.Label425.Top = 0.4270833!
        Me.Label425.Width = 0.25!
        '
        'Line426
        '
        Me.Line426.Height = 0.0!
        Me.Line426.Left = 7.53125!
        Me.Line426.LineWeight = 0.0!
        Me.Line426.Name = "Line426"
        Me.Line426.Tag = ""
        Me.Line426.Top = 0.59375!
        Me.Line426.Width = 0.385417!
        Me.Line426.X1 = 7.53125!
        Me.Line426.X2 = 7.916667!
        Me.Line426.Y1 = 0.59375!
        Me.Line426.Y2 = 0.59375!
        '
        'LogoImage
        '
        Me.LogoImage.Height = 0.594!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0.0!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0.0!
        Me.LogoImage.Width = 0.751!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblAmendmentText, Me.subText, Me.lnCaseManager, Me.lnApproval, Me.lblCaseManager, Me.lblApproval, Me.lblCaseManagerDate, Me.lblApprovalDate})
        Me.ReportFooter.Height = 3.104!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'lblAmendmentText
        '
        Me.lblAmendmentText.Height = 0.625!
        Me.lblAmendmentText.HyperLink = Nothing
        Me.lblAmendmentText.Left = 0.0!
        Me.lblAmendmentText.Name = "lblAmendmentText"
        Me.lblAmendmentText.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblAmendmentText.Tag = ""
        Me.lblAmendmentText.Text = resources.GetString("lblAmendmentText.Text")
        Me.lblAmendmentText.Top = 0.0!
        Me.lblAmendmentText.Visible = False
        Me.lblAmendmentText.Width = 7.958333!
        '
        'subText
        '
        Me.subText.CloseBorder = False
        Me.subText.Height = 0.4576389!
        Me.subText.Left = 0.0!
        Me.subText.Name = "subText"
        Me.subText.Report = Nothing
        Me.subText.ReportName = "CertificateReport_Text"
        Me.subText.Top = 0.0!
        Me.subText.Width = 7.958333!
        '
        'lnCaseManager
        '
        Me.lnCaseManager.Height = 0.0!
        Me.lnCaseManager.Left = 0.2604167!
        Me.lnCaseManager.LineWeight = 0.0!
        Me.lnCaseManager.Name = "lnCaseManager"
        Me.lnCaseManager.Tag = ""
        Me.lnCaseManager.Top = 0.875!
        Me.lnCaseManager.Width = 3.5!
        Me.lnCaseManager.X1 = 0.2604167!
        Me.lnCaseManager.X2 = 3.760417!
        Me.lnCaseManager.Y1 = 0.875!
        Me.lnCaseManager.Y2 = 0.875!
        '
        'lnApproval
        '
        Me.lnApproval.Height = 0.0!
        Me.lnApproval.Left = 4.260417!
        Me.lnApproval.LineWeight = 0.0!
        Me.lnApproval.Name = "lnApproval"
        Me.lnApproval.Tag = ""
        Me.lnApproval.Top = 0.875!
        Me.lnApproval.Width = 3.5!
        Me.lnApproval.X1 = 4.260417!
        Me.lnApproval.X2 = 7.760417!
        Me.lnApproval.Y1 = 0.875!
        Me.lnApproval.Y2 = 0.875!
        '
        'lblCaseManager
        '
        Me.lblCaseManager.Height = 0.1770833!
        Me.lblCaseManager.HyperLink = Nothing
        Me.lblCaseManager.Left = 0.2548611!
        Me.lblCaseManager.Name = "lblCaseManager"
        Me.lblCaseManager.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblCaseManager.Tag = ""
        Me.lblCaseManager.Text = "Case Manager "
        Me.lblCaseManager.Top = 0.9166667!
        Me.lblCaseManager.Width = 0.9166667!
        '
        'lblApproval
        '
        Me.lblApproval.Height = 0.1770833!
        Me.lblApproval.HyperLink = Nothing
        Me.lblApproval.Left = 4.25!
        Me.lblApproval.Name = "lblApproval"
        Me.lblApproval.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblApproval.Tag = ""
        Me.lblApproval.Text = "Approval Signature"
        Me.lblApproval.Top = 0.9166667!
        Me.lblApproval.Width = 1.125!
        '
        'lblCaseManagerDate
        '
        Me.lblCaseManagerDate.Height = 0.1770833!
        Me.lblCaseManagerDate.HyperLink = Nothing
        Me.lblCaseManagerDate.Left = 3.416667!
        Me.lblCaseManagerDate.Name = "lblCaseManagerDate"
        Me.lblCaseManagerDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblCaseManagerDate.Tag = ""
        Me.lblCaseManagerDate.Text = "Date"
        Me.lblCaseManagerDate.Top = 0.9166667!
        Me.lblCaseManagerDate.Width = 0.3229167!
        '
        'lblApprovalDate
        '
        Me.lblApprovalDate.Height = 0.1770833!
        Me.lblApprovalDate.HyperLink = Nothing
        Me.lblApprovalDate.Left = 7.416667!
        Me.lblApprovalDate.Name = "lblApprovalDate"
        Me.lblApprovalDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblApprovalDate.Tag = ""
        Me.lblApprovalDate.Text = "Date"
        Me.lblApprovalDate.Top = 0.9166667!
        Me.lblApprovalDate.Width = 0.3229167!
        '
        'ScheduleIDHeader
        '
        Me.ScheduleIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblRegularSchedule, Me.Label389, Me.Label325, Me.Label305, Me.Label303, Me.Label429, Me.Line265, Me.Label333, Me.Label335, Me.Label341, Me.Label342, Me.Label343, Me.Label344, Me.Label345, Me.Label346, Me.Line322, Me.Label377, Me.Label378, Me.Label379, Me.Label382, Me.Label383, Me.Label384, Me.Label385, Me.Label386, Me.Label387, Me.Label388, Me.Label406, Me.Label410, Me.Label127, Me.txtChildName, Me.Label128, Me.txtChildID, Me.Label130, Me.txtChildDOB, Me.Label132, Me.txtAge, Me.Line143, Me.Line144, Me.Line145, Me.Line146, Me.Label337, Me.txtProgramCode, Me.Line373, Me.Line3})
        Me.ScheduleIDHeader.DataField = "ScheduleID"
        Me.ScheduleIDHeader.Height = 0.8020833!
        Me.ScheduleIDHeader.Name = "ScheduleIDHeader"
        '
        'lblRegularSchedule
        '
        Me.lblRegularSchedule.Height = 0.1666667!
        Me.lblRegularSchedule.HyperLink = Nothing
        Me.lblRegularSchedule.Left = 0.0!
        Me.lblRegularSchedule.Name = "lblRegularSchedule"
        Me.lblRegularSchedule.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: bold; text-" &
    "align: center"
        Me.lblRegularSchedule.Tag = ""
        Me.lblRegularSchedule.Text = "Regular Schedule"
        Me.lblRegularSchedule.Top = 0.2916667!
        Me.lblRegularSchedule.Width = 3.916667!
        '
        'Label389
        '
        Me.Label389.Height = 0.1666667!
        Me.Label389.HyperLink = Nothing
        Me.Label389.Left = 3.899!
        Me.Label389.Name = "Label389"
        Me.Label389.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: bold; text-al" &
    "ign: center"
        Me.Label389.Tag = ""
        Me.Label389.Text = "Vacation Schedule"
        Me.Label389.Top = 0.2916667!
        Me.Label389.Width = 4.0385!
        '
        'Label325
        '
        Me.Label325.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label325.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label325.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label325.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label325.Height = 0.3430555!
        Me.Label325.HyperLink = Nothing
        Me.Label325.Left = 3.076!
        Me.Label325.Name = "Label325"
        Me.Label325.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label325.Tag = "DetachedLabel"
        Me.Label325.Text = "                      Rate"
        Me.Label325.Top = 0.4583333!
        Me.Label325.Width = 0.8610002!
        '
        'Label305
        '
        Me.Label305.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label305.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label305.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label305.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label305.Height = 0.3430555!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 1.417!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label305.Tag = "DetachedLabel"
        Me.Label305.Text = "Wkly" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hrs"
        Me.Label305.Top = 0.4583333!
        Me.Label305.Width = 0.6656389!
        '
        'Label303
        '
        Me.Label303.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label303.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label303.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label303.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label303.Height = 0.34375!
        Me.Label303.HyperLink = Nothing
        Me.Label303.Left = 2.083333!
        Me.Label303.Name = "Label303"
        Me.Label303.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label303.Tag = "DetachedLabel"
        Me.Label303.Text = "Rate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Type"
        Me.Label303.Top = 0.4583333!
        Me.Label303.Width = 0.9926672!
        '
        'Label429
        '
        Me.Label429.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label429.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label429.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label429.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label429.Height = 0.3430555!
        Me.Label429.HyperLink = Nothing
        Me.Label429.Left = 0.0!
        Me.Label429.Name = "Label429"
        Me.Label429.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label429.Tag = ""
        Me.Label429.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V"
        Me.Label429.Top = 0.4583333!
        Me.Label429.Width = 0.25!
        '
        'Line265
        '
        Me.Line265.Height = 0.0!
        Me.Line265.Left = 0.0!
        Me.Line265.LineWeight = 3.0!
        Me.Line265.Name = "Line265"
        Me.Line265.Tag = ""
        Me.Line265.Top = 0.2708333!
        Me.Line265.Width = 7.935!
        Me.Line265.X1 = 0.0!
        Me.Line265.X2 = 7.935!
        Me.Line265.Y1 = 0.2708333!
        Me.Line265.Y2 = 0.2708333!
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
        Me.Label333.Text = "Days"
        Me.Label333.Top = 0.4583333!
        Me.Label333.Width = 1.166667!
        '
        'Label335
        '
        Me.Label335.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label335.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label335.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label335.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label335.Height = 0.1770833!
        Me.Label335.HyperLink = Nothing
        Me.Label335.Left = 0.25!
        Me.Label335.Name = "Label335"
        Me.Label335.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label335.Tag = "DetachedLabel"
        Me.Label335.Text = "S"
        Me.Label335.Top = 0.625!
        Me.Label335.Width = 0.1666667!
        '
        'Label341
        '
        Me.Label341.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label341.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label341.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label341.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label341.Height = 0.1770833!
        Me.Label341.HyperLink = Nothing
        Me.Label341.Left = 0.4166667!
        Me.Label341.Name = "Label341"
        Me.Label341.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label341.Tag = "DetachedLabel"
        Me.Label341.Text = "M"
        Me.Label341.Top = 0.625!
        Me.Label341.Width = 0.1666667!
        '
        'Label342
        '
        Me.Label342.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label342.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label342.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label342.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label342.Height = 0.1770833!
        Me.Label342.HyperLink = Nothing
        Me.Label342.Left = 0.5833333!
        Me.Label342.Name = "Label342"
        Me.Label342.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label342.Tag = "DetachedLabel"
        Me.Label342.Text = "T"
        Me.Label342.Top = 0.625!
        Me.Label342.Width = 0.1666667!
        '
        'Label343
        '
        Me.Label343.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label343.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label343.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label343.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label343.Height = 0.1770833!
        Me.Label343.HyperLink = Nothing
        Me.Label343.Left = 0.75!
        Me.Label343.Name = "Label343"
        Me.Label343.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label343.Tag = "DetachedLabel"
        Me.Label343.Text = "W"
        Me.Label343.Top = 0.625!
        Me.Label343.Width = 0.1666667!
        '
        'Label344
        '
        Me.Label344.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label344.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label344.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label344.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label344.Height = 0.1770833!
        Me.Label344.HyperLink = Nothing
        Me.Label344.Left = 0.9166667!
        Me.Label344.Name = "Label344"
        Me.Label344.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label344.Tag = "DetachedLabel"
        Me.Label344.Text = "T"
        Me.Label344.Top = 0.625!
        Me.Label344.Width = 0.1666667!
        '
        'Label345
        '
        Me.Label345.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label345.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label345.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label345.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label345.Height = 0.1770833!
        Me.Label345.HyperLink = Nothing
        Me.Label345.Left = 1.083333!
        Me.Label345.Name = "Label345"
        Me.Label345.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label345.Tag = "DetachedLabel"
        Me.Label345.Text = "F"
        Me.Label345.Top = 0.625!
        Me.Label345.Width = 0.1666667!
        '
        'Label346
        '
        Me.Label346.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label346.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label346.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label346.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label346.Height = 0.1770833!
        Me.Label346.HyperLink = Nothing
        Me.Label346.Left = 1.25!
        Me.Label346.Name = "Label346"
        Me.Label346.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label346.Tag = "DetachedLabel"
        Me.Label346.Text = "S"
        Me.Label346.Top = 0.625!
        Me.Label346.Width = 0.1666667!
        '
        'Line322
        '
        Me.Line322.Height = 0.5370833!
        Me.Line322.Left = 7.9375!
        Me.Line322.LineWeight = 2.0!
        Me.Line322.Name = "Line322"
        Me.Line322.Tag = ""
        Me.Line322.Top = 0.265!
        Me.Line322.Width = 0.0!
        Me.Line322.X1 = 7.9375!
        Me.Line322.X2 = 7.9375!
        Me.Line322.Y1 = 0.265!
        Me.Line322.Y2 = 0.8020833!
        '
        'Label377
        '
        Me.Label377.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Height = 0.3430555!
        Me.Label377.HyperLink = Nothing
        Me.Label377.Left = 7.084!
        Me.Label377.Name = "Label377"
        Me.Label377.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label377.Tag = "DetachedLabel"
        Me.Label377.Text = "                     Rate"
        Me.Label377.Top = 0.4583333!
        Me.Label377.Width = 0.8541667!
        '
        'Label378
        '
        Me.Label378.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label378.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label378.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label378.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label378.Height = 0.3430555!
        Me.Label378.HyperLink = Nothing
        Me.Label378.Left = 5.354!
        Me.Label378.Name = "Label378"
        Me.Label378.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label378.Tag = "DetachedLabel"
        Me.Label378.Text = "Wkly" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hrs"
        Me.Label378.Top = 0.4583333!
        Me.Label378.Width = 0.6661386!
        '
        'Label379
        '
        Me.Label379.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label379.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label379.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label379.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label379.Height = 0.34375!
        Me.Label379.HyperLink = Nothing
        Me.Label379.Left = 6.020833!
        Me.Label379.Name = "Label379"
        Me.Label379.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label379.Tag = "DetachedLabel"
        Me.Label379.Text = "Rate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Type"
        Me.Label379.Top = 0.4583333!
        Me.Label379.Width = 1.063167!
        '
        'Label382
        '
        Me.Label382.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label382.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label382.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label382.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label382.Height = 0.1659722!
        Me.Label382.HyperLink = Nothing
        Me.Label382.Left = 4.1875!
        Me.Label382.Name = "Label382"
        Me.Label382.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label382.Tag = "DetachedLabel"
        Me.Label382.Text = "Days"
        Me.Label382.Top = 0.4583333!
        Me.Label382.Width = 1.166667!
        '
        'Label383
        '
        Me.Label383.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Height = 0.1770833!
        Me.Label383.HyperLink = Nothing
        Me.Label383.Left = 4.354167!
        Me.Label383.Name = "Label383"
        Me.Label383.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label383.Tag = "DetachedLabel"
        Me.Label383.Text = "M"
        Me.Label383.Top = 0.625!
        Me.Label383.Width = 0.1666667!
        '
        'Label384
        '
        Me.Label384.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Height = 0.1770833!
        Me.Label384.HyperLink = Nothing
        Me.Label384.Left = 4.520833!
        Me.Label384.Name = "Label384"
        Me.Label384.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label384.Tag = "DetachedLabel"
        Me.Label384.Text = "T"
        Me.Label384.Top = 0.625!
        Me.Label384.Width = 0.1666667!
        '
        'Label385
        '
        Me.Label385.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Height = 0.1770833!
        Me.Label385.HyperLink = Nothing
        Me.Label385.Left = 4.6875!
        Me.Label385.Name = "Label385"
        Me.Label385.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label385.Tag = "DetachedLabel"
        Me.Label385.Text = "W"
        Me.Label385.Top = 0.625!
        Me.Label385.Width = 0.1666667!
        '
        'Label386
        '
        Me.Label386.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Height = 0.1770833!
        Me.Label386.HyperLink = Nothing
        Me.Label386.Left = 4.854167!
        Me.Label386.Name = "Label386"
        Me.Label386.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label386.Tag = "DetachedLabel"
        Me.Label386.Text = "T"
        Me.Label386.Top = 0.625!
        Me.Label386.Width = 0.1666667!
        '
        'Label387
        '
        Me.Label387.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Height = 0.1770833!
        Me.Label387.HyperLink = Nothing
        Me.Label387.Left = 5.020833!
        Me.Label387.Name = "Label387"
        Me.Label387.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label387.Tag = "DetachedLabel"
        Me.Label387.Text = "F"
        Me.Label387.Top = 0.625!
        Me.Label387.Width = 0.1666667!
        '
        'Label388
        '
        Me.Label388.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Height = 0.1770833!
        Me.Label388.HyperLink = Nothing
        Me.Label388.Left = 5.1875!
        Me.Label388.Name = "Label388"
        Me.Label388.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label388.Tag = "DetachedLabel"
        Me.Label388.Text = "S"
        Me.Label388.Top = 0.625!
        Me.Label388.Width = 0.1666667!
        '
        'Label406
        '
        Me.Label406.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label406.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label406.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label406.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label406.Height = 0.3430555!
        Me.Label406.HyperLink = Nothing
        Me.Label406.Left = 3.9375!
        Me.Label406.Name = "Label406"
        Me.Label406.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label406.Tag = ""
        Me.Label406.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V"
        Me.Label406.Top = 0.4583333!
        Me.Label406.Width = 0.25!
        '
        'Label410
        '
        Me.Label410.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label410.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label410.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label410.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label410.Height = 0.1770833!
        Me.Label410.HyperLink = Nothing
        Me.Label410.Left = 4.1875!
        Me.Label410.Name = "Label410"
        Me.Label410.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label410.Tag = "DetachedLabel"
        Me.Label410.Text = "S"
        Me.Label410.Top = 0.625!
        Me.Label410.Width = 0.1666667!
        '
        'Label127
        '
        Me.Label127.Height = 0.1847222!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 0.0!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label127.Tag = ""
        Me.Label127.Text = "Child's Name:"
        Me.Label127.Top = 0.0!
        Me.Label127.Width = 0.875!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1847222!
        Me.txtChildName.Left = 0.875!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.0!
        Me.txtChildName.Width = 2.541667!
        '
        'Label128
        '
        Me.Label128.Height = 0.1847222!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 4.65625!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label128.Tag = ""
        Me.Label128.Text = "Child's ID:"
        Me.Label128.Top = 0.0!
        Me.Label128.Width = 0.6041667!
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1847222!
        Me.txtChildID.Left = 5.270833!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0.0!
        Me.txtChildID.Width = 0.6145833!
        '
        'Label130
        '
        Me.Label130.Height = 0.1847222!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 5.90625!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label130.Tag = ""
        Me.Label130.Text = "DOB:"
        Me.Label130.Top = 0.0!
        Me.Label130.Width = 0.3958333!
        '
        'txtChildDOB
        '
        Me.txtChildDOB.DataField = "BirthDate"
        Me.txtChildDOB.Height = 0.1847222!
        Me.txtChildDOB.Left = 6.291667!
        Me.txtChildDOB.Name = "txtChildDOB"
        Me.txtChildDOB.OutputFormat = resources.GetString("txtChildDOB.OutputFormat")
        Me.txtChildDOB.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtChildDOB.Tag = ""
        Me.txtChildDOB.Text = "BirthDate"
        Me.txtChildDOB.Top = 0.0!
        Me.txtChildDOB.Width = 0.8229167!
        '
        'Label132
        '
        Me.Label132.Height = 0.1847222!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 7.135417!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label132.Tag = ""
        Me.Label132.Text = "Age:"
        Me.Label132.Top = 0.0!
        Me.Label132.Width = 0.3125!
        '
        'txtAge
        '
        Me.txtAge.DataField = "ChildAge"
        Me.txtAge.Height = 0.1847222!
        Me.txtAge.Left = 7.427083!
        Me.txtAge.Name = "txtAge"
        Me.txtAge.OutputFormat = resources.GetString("txtAge.OutputFormat")
        Me.txtAge.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtAge.Tag = ""
        Me.txtAge.Text = "ChildAge"
        Me.txtAge.Top = 0.0!
        Me.txtAge.Width = 0.53125!
        '
        'Line143
        '
        Me.Line143.Height = 0.0!
        Me.Line143.Left = 0.8854167!
        Me.Line143.LineWeight = 0.0!
        Me.Line143.Name = "Line143"
        Me.Line143.Tag = ""
        Me.Line143.Top = 0.1979167!
        Me.Line143.Width = 2.552083!
        Me.Line143.X1 = 0.8854167!
        Me.Line143.X2 = 3.4375!
        Me.Line143.Y1 = 0.1979167!
        Me.Line143.Y2 = 0.1979167!
        '
        'Line144
        '
        Me.Line144.Height = 0.0!
        Me.Line144.Left = 5.302083!
        Me.Line144.LineWeight = 0.0!
        Me.Line144.Name = "Line144"
        Me.Line144.Tag = ""
        Me.Line144.Top = 0.1979167!
        Me.Line144.Width = 0.59375!
        Me.Line144.X1 = 5.302083!
        Me.Line144.X2 = 5.895833!
        Me.Line144.Y1 = 0.1979167!
        Me.Line144.Y2 = 0.1979167!
        '
        'Line145
        '
        Me.Line145.Height = 0.0!
        Me.Line145.Left = 6.291667!
        Me.Line145.LineWeight = 0.0!
        Me.Line145.Name = "Line145"
        Me.Line145.Tag = ""
        Me.Line145.Top = 0.1979167!
        Me.Line145.Width = 0.833333!
        Me.Line145.X1 = 6.291667!
        Me.Line145.X2 = 7.125!
        Me.Line145.Y1 = 0.1979167!
        Me.Line145.Y2 = 0.1979167!
        '
        'Line146
        '
        Me.Line146.Height = 0.0!
        Me.Line146.Left = 7.427083!
        Me.Line146.LineWeight = 0.0!
        Me.Line146.Name = "Line146"
        Me.Line146.Tag = ""
        Me.Line146.Top = 0.1979167!
        Me.Line146.Width = 0.541667!
        Me.Line146.X1 = 7.427083!
        Me.Line146.X2 = 7.96875!
        Me.Line146.Y1 = 0.1979167!
        Me.Line146.Y2 = 0.1979167!
        '
        'Label337
        '
        Me.Label337.Height = 0.1847222!
        Me.Label337.HyperLink = Nothing
        Me.Label337.Left = 3.458333!
        Me.Label337.Name = "Label337"
        Me.Label337.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label337.Tag = "DetachedLabel"
        Me.Label337.Text = "Prog. Code:"
        Me.Label337.Top = 0.0!
        Me.Label337.Width = 0.7083333!
        '
        'txtProgramCode
        '
        Me.txtProgramCode.DataField = "ProgramCode"
        Me.txtProgramCode.Height = 0.1847222!
        Me.txtProgramCode.Left = 4.177083!
        Me.txtProgramCode.Name = "txtProgramCode"
        Me.txtProgramCode.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtProgramCode.Tag = ""
        Me.txtProgramCode.Text = "ProgramCode"
        Me.txtProgramCode.Top = 0.0!
        Me.txtProgramCode.Width = 0.4583333!
        '
        'Line373
        '
        Me.Line373.Height = 0.0!
        Me.Line373.Left = 4.1875!
        Me.Line373.LineWeight = 0.0!
        Me.Line373.Name = "Line373"
        Me.Line373.Tag = ""
        Me.Line373.Top = 0.1979167!
        Me.Line373.Width = 0.4576392!
        Me.Line373.X1 = 4.1875!
        Me.Line373.X2 = 4.645139!
        Me.Line373.Y1 = 0.1979167!
        Me.Line373.Y2 = 0.1979167!
        '
        'Line3
        '
        Me.Line3.Height = 0.5220834!
        Me.Line3.Left = 0.0!
        Me.Line3.LineWeight = 2.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.271!
        Me.Line3.Width = 0.0!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 0.0!
        Me.Line3.Y1 = 0.271!
        Me.Line3.Y2 = 0.7930834!
        '
        'ScheduleIDFooter
        '
        Me.ScheduleIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label206, Me.Label215, Me.txtSchedule, Me.Label302, Me.Line303, Me.Label197, Me.txtRegistrationMaterials, Me.Line225, Me.Label288, Me.txtFeeDate, Me.Line290, Me.txtMemo, Me.Label428, Me.Line432, Me.Line469, Me.CheckBox17})
        Me.ScheduleIDFooter.Height = 0.9167!
        Me.ScheduleIDFooter.KeepTogether = True
        Me.ScheduleIDFooter.Name = "ScheduleIDFooter"
        '
        'Label206
        '
        Me.Label206.Height = 0.1770833!
        Me.Label206.HyperLink = Nothing
        Me.Label206.Left = 1.5!
        Me.Label206.Name = "Label206"
        Me.Label206.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label206.Tag = ""
        Me.Label206.Text = "Sibling Discount"
        Me.Label206.Top = 0.4791667!
        Me.Label206.Width = 1.041667!
        '
        'Label215
        '
        Me.Label215.Height = 0.1770833!
        Me.Label215.HyperLink = Nothing
        Me.Label215.Left = 2.739583!
        Me.Label215.Name = "Label215"
        Me.Label215.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label215.Tag = ""
        Me.Label215.Text = "Yes"
        Me.Label215.Top = 0.4791667!
        Me.Label215.Width = 0.2604167!
        '
        'txtSchedule
        '
        Me.txtSchedule.DataField = "ScheduleID"
        Me.txtSchedule.Height = 0.1666667!
        Me.txtSchedule.Left = 0.7916667!
        Me.txtSchedule.Name = "txtSchedule"
        Me.txtSchedule.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtSchedule.Tag = ""
        Me.txtSchedule.Text = "ScheduleID"
        Me.txtSchedule.Top = 0.4791667!
        Me.txtSchedule.Width = 0.5416667!
        '
        'Label302
        '
        Me.Label302.Height = 0.1770833!
        Me.Label302.HyperLink = Nothing
        Me.Label302.Left = 0.0!
        Me.Label302.Name = "Label302"
        Me.Label302.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label302.Tag = ""
        Me.Label302.Text = "Schedule ID:"
        Me.Label302.Top = 0.4791667!
        Me.Label302.Width = 0.7916667!
        '
        'Line303
        '
        Me.Line303.Height = 0.0!
        Me.Line303.Left = 0.7916667!
        Me.Line303.LineWeight = 0.0!
        Me.Line303.Name = "Line303"
        Me.Line303.Tag = ""
        Me.Line303.Top = 0.6458333!
        Me.Line303.Width = 0.5520833!
        Me.Line303.X1 = 0.7916667!
        Me.Line303.X2 = 1.34375!
        Me.Line303.Y1 = 0.6458333!
        Me.Line303.Y2 = 0.6458333!
        '
        'Label197
        '
        Me.Label197.Height = 0.1666667!
        Me.Label197.HyperLink = Nothing
        Me.Label197.Left = 0.0!
        Me.Label197.Name = "Label197"
        Me.Label197.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label197.Tag = ""
        Me.Label197.Text = "Registration/Materials Fee"
        Me.Label197.Top = 0.6875!
        Me.Label197.Width = 1.583333!
        '
        'txtRegistrationMaterials
        '
        Me.txtRegistrationMaterials.DataField = "FeeAmount"
        Me.txtRegistrationMaterials.Height = 0.15625!
        Me.txtRegistrationMaterials.Left = 1.583333!
        Me.txtRegistrationMaterials.Name = "txtRegistrationMaterials"
        Me.txtRegistrationMaterials.OutputFormat = resources.GetString("txtRegistrationMaterials.OutputFormat")
        Me.txtRegistrationMaterials.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtRegistrationMaterials.Tag = ""
        Me.txtRegistrationMaterials.Text = "FeeAmount"
        Me.txtRegistrationMaterials.Top = 0.6875!
        Me.txtRegistrationMaterials.Width = 1.09375!
        '
        'Line225
        '
        Me.Line225.Height = 0.0!
        Me.Line225.Left = 1.583333!
        Me.Line225.LineWeight = 0.0!
        Me.Line225.Name = "Line225"
        Me.Line225.Tag = ""
        Me.Line225.Top = 0.8333333!
        Me.Line225.Width = 1.104167!
        Me.Line225.X1 = 1.583333!
        Me.Line225.X2 = 2.6875!
        Me.Line225.Y1 = 0.8333333!
        Me.Line225.Y2 = 0.8333333!
        '
        'Label288
        '
        Me.Label288.Height = 0.1666667!
        Me.Label288.HyperLink = Nothing
        Me.Label288.Left = 2.90625!
        Me.Label288.Name = "Label288"
        Me.Label288.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label288.Tag = ""
        Me.Label288.Text = "Fee Date"
        Me.Label288.Top = 0.6875!
        Me.Label288.Width = 0.625!
        '
        'txtFeeDate
        '
        Me.txtFeeDate.DataField = "FeeDate"
        Me.txtFeeDate.Height = 0.15625!
        Me.txtFeeDate.Left = 3.53125!
        Me.txtFeeDate.Name = "txtFeeDate"
        Me.txtFeeDate.OutputFormat = resources.GetString("txtFeeDate.OutputFormat")
        Me.txtFeeDate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtFeeDate.Tag = ""
        Me.txtFeeDate.Text = "FeeDate"
        Me.txtFeeDate.Top = 0.6875!
        Me.txtFeeDate.Width = 0.8020833!
        '
        'Line290
        '
        Me.Line290.Height = 0.0!
        Me.Line290.Left = 3.520833!
        Me.Line290.LineWeight = 0.0!
        Me.Line290.Name = "Line290"
        Me.Line290.Tag = ""
        Me.Line290.Top = 0.8333333!
        Me.Line290.Width = 0.8125!
        Me.Line290.X1 = 3.520833!
        Me.Line290.X2 = 4.333333!
        Me.Line290.Y1 = 0.8333333!
        Me.Line290.Y2 = 0.8333333!
        '
        'txtMemo
        '
        Me.txtMemo.DataField = "Memo"
        Me.txtMemo.Height = 0.1666667!
        Me.txtMemo.Left = 0.4791667!
        Me.txtMemo.Name = "txtMemo"
        Me.txtMemo.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtMemo.Tag = ""
        Me.txtMemo.Text = "Memo"
        Me.txtMemo.Top = 0.2708333!
        Me.txtMemo.Width = 7.479167!
        '
        'Label428
        '
        Me.Label428.Height = 0.1666667!
        Me.Label428.HyperLink = Nothing
        Me.Label428.Left = 0.0!
        Me.Label428.Name = "Label428"
        Me.Label428.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label428.Tag = ""
        Me.Label428.Text = "Notes:"
        Me.Label428.Top = 0.2708333!
        Me.Label428.Width = 0.4791667!
        '
        'Line432
        '
        Me.Line432.Height = 0.0!
        Me.Line432.Left = 0.4895833!
        Me.Line432.LineWeight = 0.0!
        Me.Line432.Name = "Line432"
        Me.Line432.Tag = ""
        Me.Line432.Top = 0.4375!
        Me.Line432.Width = 7.46875!
        Me.Line432.X1 = 0.4895833!
        Me.Line432.X2 = 7.958333!
        Me.Line432.Y1 = 0.4375!
        Me.Line432.Y2 = 0.4375!
        '
        'Line469
        '
        Me.Line469.Height = 0.0!
        Me.Line469.Left = 0.0!
        Me.Line469.LineWeight = 3.0!
        Me.Line469.Name = "Line469"
        Me.Line469.Tag = ""
        Me.Line469.Top = 0.0!
        Me.Line469.Width = 7.938!
        Me.Line469.X1 = 0.0!
        Me.Line469.X2 = 7.938!
        Me.Line469.Y1 = 0.0!
        Me.Line469.Y2 = 0.0!
        '
        'CheckBox17
        '
        Me.CheckBox17.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox17.DataField = "SiblingDiscount"
        Me.CheckBox17.Height = 0.167!
        Me.CheckBox17.Left = 2.573!
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Style = ""
        Me.CheckBox17.Text = ""
        Me.CheckBox17.Top = 0.489!
        Me.CheckBox17.Width = 0.1669998!
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label32, Me.Label33, Me.txtParentName, Me.txtAddress1, Me.Label134, Me.txtFamilyID, Me.txtStartDate, Me.txtStopDate, Me.Label152, Me.Line149, Me.Line150, Me.lnStopDate, Me.Label357, Me.Line358, Me.Line360, Me.txtTelephoneNumber, Me.Label365, Me.Line366, Me.Line2})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 0.6562499!
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'Label32
        '
        Me.Label32.Height = 0.1854167!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.0!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label32.Tag = ""
        Me.Label32.Text = "Parent Name:"
        Me.Label32.Top = 0.0!
        Me.Label32.Width = 0.875!
        '
        'Label33
        '
        Me.Label33.Height = 0.1854167!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.0!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label33.Tag = ""
        Me.Label33.Text = "Parent's Address:"
        Me.Label33.Top = 0.2083333!
        Me.Label33.Width = 1.041667!
        '
        'txtParentName
        '
        Me.txtParentName.DataField = "ParentName"
        Me.txtParentName.Height = 0.1868056!
        Me.txtParentName.Left = 0.875!
        Me.txtParentName.Name = "txtParentName"
        Me.txtParentName.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text-" &
    "align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtParentName.Tag = "Source=ParentName"
        Me.txtParentName.Text = "ParentName"
        Me.txtParentName.Top = 0.0!
        Me.txtParentName.Width = 2.5!
        '
        'txtAddress1
        '
        Me.txtAddress1.DataField = "ParentAddress"
        Me.txtAddress1.Height = 0.1861111!
        Me.txtAddress1.Left = 1.041667!
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text-" &
    "align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAddress1.Tag = "Source=ParentAddress"
        Me.txtAddress1.Text = "ParentAddress"
        Me.txtAddress1.Top = 0.2083333!
        Me.txtAddress1.Width = 5.0!
        '
        'Label134
        '
        Me.Label134.Height = 0.1854167!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 3.427083!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label134.Tag = ""
        Me.Label134.Text = "Family ID:"
        Me.Label134.Top = 0.0!
        Me.Label134.Width = 0.6145833!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1868056!
        Me.txtFamilyID.Left = 4.03125!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.0!
        Me.txtFamilyID.Width = 0.75!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StartDate"
        Me.txtStartDate.Height = 0.1868056!
        Me.txtStartDate.Left = 5.4375!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.OutputFormat = resources.GetString("txtStartDate.OutputFormat")
        Me.txtStartDate.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StartDate"
        Me.txtStartDate.Top = 0.0!
        Me.txtStartDate.Width = 0.90625!
        '
        'txtStopDate
        '
        Me.txtStopDate.DataField = "StopDate"
        Me.txtStopDate.Height = 0.1868056!
        Me.txtStopDate.Left = 6.989583!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.OutputFormat = resources.GetString("txtStopDate.OutputFormat")
        Me.txtStopDate.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtStopDate.Tag = ""
        Me.txtStopDate.Text = "StopDate"
        Me.txtStopDate.Top = 0.0!
        Me.txtStopDate.Width = 0.9263889!
        '
        'Label152
        '
        Me.Label152.Height = 0.1854167!
        Me.Label152.HyperLink = Nothing
        Me.Label152.Left = 6.364583!
        Me.Label152.Name = "Label152"
        Me.Label152.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label152.Tag = ""
        Me.Label152.Text = "End Date:                                                                                        "
        Me.Label152.Top = 0.0!
        Me.Label152.Width = 0.625!
        '
        'Line149
        '
        Me.Line149.Height = 0.0!
        Me.Line149.Left = 1.0!
        Me.Line149.LineWeight = 0.0!
        Me.Line149.Name = "Line149"
        Me.Line149.Tag = ""
        Me.Line149.Top = 0.40625!
        Me.Line149.Width = 5.041667!
        Me.Line149.X1 = 1.0!
        Me.Line149.X2 = 6.041667!
        Me.Line149.Y1 = 0.40625!
        Me.Line149.Y2 = 0.40625!
        '
        'Line150
        '
        Me.Line150.Height = 0.0!
        Me.Line150.Left = 5.4375!
        Me.Line150.LineWeight = 0.0!
        Me.Line150.Name = "Line150"
        Me.Line150.Tag = ""
        Me.Line150.Top = 0.1979167!
        Me.Line150.Width = 0.9055562!
        Me.Line150.X1 = 5.4375!
        Me.Line150.X2 = 6.343056!
        Me.Line150.Y1 = 0.1979167!
        Me.Line150.Y2 = 0.1979167!
        '
        'lnStopDate
        '
        Me.lnStopDate.Height = 0.0!
        Me.lnStopDate.Left = 6.989583!
        Me.lnStopDate.LineWeight = 0.0!
        Me.lnStopDate.Name = "lnStopDate"
        Me.lnStopDate.Tag = ""
        Me.lnStopDate.Top = 0.1979167!
        Me.lnStopDate.Width = 0.9263892!
        Me.lnStopDate.X1 = 6.989583!
        Me.lnStopDate.X2 = 7.915972!
        Me.lnStopDate.Y1 = 0.1979167!
        Me.lnStopDate.Y2 = 0.1979167!
        '
        'Label357
        '
        Me.Label357.Height = 0.1854167!
        Me.Label357.HyperLink = Nothing
        Me.Label357.Left = 4.802083!
        Me.Label357.Name = "Label357"
        Me.Label357.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label357.Tag = ""
        Me.Label357.Text = "Start Date:"
        Me.Label357.Top = 0.0!
        Me.Label357.Width = 0.6354167!
        '
        'Line358
        '
        Me.Line358.Height = 0.0!
        Me.Line358.Left = 4.03125!
        Me.Line358.LineWeight = 0.0!
        Me.Line358.Name = "Line358"
        Me.Line358.Tag = ""
        Me.Line358.Top = 0.1979167!
        Me.Line358.Width = 0.75!
        Me.Line358.X1 = 4.03125!
        Me.Line358.X2 = 4.78125!
        Me.Line358.Y1 = 0.1979167!
        Me.Line358.Y2 = 0.1979167!
        '
        'Line360
        '
        Me.Line360.Height = 0.0!
        Me.Line360.Left = 0.875!
        Me.Line360.LineWeight = 0.0!
        Me.Line360.Name = "Line360"
        Me.Line360.Tag = ""
        Me.Line360.Top = 0.1979167!
        Me.Line360.Width = 2.489583!
        Me.Line360.X1 = 0.875!
        Me.Line360.X2 = 3.364583!
        Me.Line360.Y1 = 0.1979167!
        Me.Line360.Y2 = 0.1979167!
        '
        'txtTelephoneNumber
        '
        Me.txtTelephoneNumber.DataField = "HomePhone"
        Me.txtTelephoneNumber.Height = 0.1854167!
        Me.txtTelephoneNumber.Left = 1.208333!
        Me.txtTelephoneNumber.Name = "txtTelephoneNumber"
        Me.txtTelephoneNumber.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text-" &
    "align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtTelephoneNumber.Tag = ""
        Me.txtTelephoneNumber.Text = "HomePhone"
        Me.txtTelephoneNumber.Top = 0.4170834!
        Me.txtTelephoneNumber.Width = 1.165972!
        '
        'Label365
        '
        Me.Label365.Height = 0.1854167!
        Me.Label365.HyperLink = Nothing
        Me.Label365.Left = 0.0!
        Me.Label365.Name = "Label365"
        Me.Label365.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label365.Tag = ""
        Me.Label365.Text = "Telephone Number:"
        Me.Label365.Top = 0.4170834!
        Me.Label365.Width = 1.208333!
        '
        'Line366
        '
        Me.Line366.Height = 0.0!
        Me.Line366.Left = 1.208!
        Me.Line366.LineWeight = 0.0!
        Me.Line366.Name = "Line366"
        Me.Line366.Tag = ""
        Me.Line366.Top = 0.595!
        Me.Line366.Width = 1.165946!
        Me.Line366.X1 = 1.208!
        Me.Line366.X2 = 2.373946!
        Me.Line366.Y1 = 0.595!
        Me.Line366.Y2 = 0.595!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 3.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.647!
        Me.Line2.Width = 7.916!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 7.916!
        Me.Line2.Y1 = 0.647!
        Me.Line2.Y2 = 0.647!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.Height = 0.0!
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0.0!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label175, Me.txtProviderName, Me.txtProviderAddress, Me.Label178, Me.txtProviderID, Me.Line180, Me.Line182, Me.Label216, Me.txtProviderType, Me.Line241, Me.lblProviderName, Me.txtPayeeName, Me.Line375, Me.Label376, Me.Label418, Me.txtProviderPhoneNumber, Me.Line420, Me.Label421, Me.txtProviderMailingAddress, Me.Line423, Me.Line430})
        Me.ProviderIDFooter.Height = 0.9167!
        Me.ProviderIDFooter.KeepTogether = True
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'Label175
        '
        Me.Label175.Height = 0.1847222!
        Me.Label175.HyperLink = Nothing
        Me.Label175.Left = 0.0!
        Me.Label175.Name = "Label175"
        Me.Label175.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label175.Tag = ""
        Me.Label175.Text = "Provider Address:"
        Me.Label175.Top = 0.4173611!
        Me.Label175.Width = 1.052083!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1847222!
        Me.txtProviderName.Left = 0.9895833!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text-" &
    "align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderName.Tag = "Source=ParentName"
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.0!
        Me.txtProviderName.Width = 3.260417!
        '
        'txtProviderAddress
        '
        Me.txtProviderAddress.DataField = "ProviderAddress"
        Me.txtProviderAddress.Height = 0.1847222!
        Me.txtProviderAddress.Left = 1.041667!
        Me.txtProviderAddress.Name = "txtProviderAddress"
        Me.txtProviderAddress.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text-" &
    "align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderAddress.Tag = "Source=ParentAddress"
        Me.txtProviderAddress.Text = "ProviderAddress"
        Me.txtProviderAddress.Top = 0.4166667!
        Me.txtProviderAddress.Width = 4.65625!
        '
        'Label178
        '
        Me.Label178.Height = 0.1847222!
        Me.Label178.HyperLink = Nothing
        Me.Label178.Left = 4.302083!
        Me.Label178.Name = "Label178"
        Me.Label178.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label178.Tag = ""
        Me.Label178.Text = "Provider ID:"
        Me.Label178.Top = 0.0!
        Me.Label178.Width = 0.75!
        '
        'txtProviderID
        '
        Me.txtProviderID.DataField = "ProviderID"
        Me.txtProviderID.Height = 0.1847222!
        Me.txtProviderID.Left = 5.052083!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text-" &
    "align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderID.Tag = ""
        Me.txtProviderID.Text = "ProviderID"
        Me.txtProviderID.Top = 0.0!
        Me.txtProviderID.Width = 0.6354167!
        '
        'Line180
        '
        Me.Line180.Height = 0.0!
        Me.Line180.Left = 0.9895833!
        Me.Line180.LineWeight = 0.0!
        Me.Line180.Name = "Line180"
        Me.Line180.Tag = ""
        Me.Line180.Top = 0.1875!
        Me.Line180.Width = 3.28125!
        Me.Line180.X1 = 0.9895833!
        Me.Line180.X2 = 4.270833!
        Me.Line180.Y1 = 0.1875!
        Me.Line180.Y2 = 0.1875!
        '
        'Line182
        '
        Me.Line182.Height = 0.0!
        Me.Line182.Left = 1.041667!
        Me.Line182.LineWeight = 0.0!
        Me.Line182.Name = "Line182"
        Me.Line182.Tag = ""
        Me.Line182.Top = 0.6145833!
        Me.Line182.Width = 4.677083!
        Me.Line182.X1 = 1.041667!
        Me.Line182.X2 = 5.71875!
        Me.Line182.Y1 = 0.6145833!
        Me.Line182.Y2 = 0.6145833!
        '
        'Label216
        '
        Me.Label216.Height = 0.1847222!
        Me.Label216.HyperLink = Nothing
        Me.Label216.Left = 4.291667!
        Me.Label216.Name = "Label216"
        Me.Label216.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label216.Tag = ""
        Me.Label216.Text = "Type of Care:"
        Me.Label216.Top = 0.2083333!
        Me.Label216.Width = 0.7916667!
        '
        'txtProviderType
        '
        Me.txtProviderType.DataField = "ProviderType"
        Me.txtProviderType.Height = 0.1847222!
        Me.txtProviderType.Left = 5.083333!
        Me.txtProviderType.Name = "txtProviderType"
        Me.txtProviderType.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text-" &
    "align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderType.Tag = ""
        Me.txtProviderType.Text = "ProviderType"
        Me.txtProviderType.Top = 0.2083333!
        Me.txtProviderType.Width = 2.875!
        '
        'Line241
        '
        Me.Line241.Height = 0.0!
        Me.Line241.Left = 5.052083!
        Me.Line241.LineWeight = 0.0!
        Me.Line241.Name = "Line241"
        Me.Line241.Tag = ""
        Me.Line241.Top = 0.1875!
        Me.Line241.Width = 0.645834!
        Me.Line241.X1 = 5.052083!
        Me.Line241.X2 = 5.697917!
        Me.Line241.Y1 = 0.1875!
        Me.Line241.Y2 = 0.1875!
        '
        'lblProviderName
        '
        Me.lblProviderName.Height = 0.1847222!
        Me.lblProviderName.HyperLink = Nothing
        Me.lblProviderName.Left = 0.0!
        Me.lblProviderName.Name = "lblProviderName"
        Me.lblProviderName.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblProviderName.Tag = "Source=ParentName"
        Me.lblProviderName.Text = "Provider Name:"
        Me.lblProviderName.Top = 0.0!
        Me.lblProviderName.Width = 1.0!
        '
        'txtPayeeName
        '
        Me.txtPayeeName.DataField = "PayeeName"
        Me.txtPayeeName.Height = 0.1847222!
        Me.txtPayeeName.Left = 0.9895833!
        Me.txtPayeeName.Name = "txtPayeeName"
        Me.txtPayeeName.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text-" &
    "align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtPayeeName.Tag = "Source=ParentName"
        Me.txtPayeeName.Text = "PayeeName"
        Me.txtPayeeName.Top = 0.2090278!
        Me.txtPayeeName.Width = 3.260417!
        '
        'Line375
        '
        Me.Line375.Height = 0.0!
        Me.Line375.Left = 0.9895833!
        Me.Line375.LineWeight = 0.0!
        Me.Line375.Name = "Line375"
        Me.Line375.Tag = ""
        Me.Line375.Top = 0.4069445!
        Me.Line375.Width = 3.28125!
        Me.Line375.X1 = 0.9895833!
        Me.Line375.X2 = 4.270833!
        Me.Line375.Y1 = 0.4069445!
        Me.Line375.Y2 = 0.4069445!
        '
        'Label376
        '
        Me.Label376.Height = 0.1847222!
        Me.Label376.HyperLink = Nothing
        Me.Label376.Left = 0.0!
        Me.Label376.Name = "Label376"
        Me.Label376.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label376.Tag = "Source=ParentName"
        Me.Label376.Text = "Payee Name:"
        Me.Label376.Top = 0.2090278!
        Me.Label376.Width = 1.0!
        '
        'Label418
        '
        Me.Label418.Height = 0.1847222!
        Me.Label418.HyperLink = Nothing
        Me.Label418.Left = 5.71875!
        Me.Label418.Name = "Label418"
        Me.Label418.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label418.Tag = ""
        Me.Label418.Text = "Telephone No:"
        Me.Label418.Top = 0.4166667!
        Me.Label418.Width = 0.8854167!
        '
        'txtProviderPhoneNumber
        '
        Me.txtProviderPhoneNumber.DataField = "ProviderPhoneNumber"
        Me.txtProviderPhoneNumber.Height = 0.1847222!
        Me.txtProviderPhoneNumber.Left = 6.59375!
        Me.txtProviderPhoneNumber.Name = "txtProviderPhoneNumber"
        Me.txtProviderPhoneNumber.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text-" &
    "align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderPhoneNumber.Tag = ""
        Me.txtProviderPhoneNumber.Text = "ProviderPhoneNumber"
        Me.txtProviderPhoneNumber.Top = 0.4166667!
        Me.txtProviderPhoneNumber.Width = 1.364583!
        '
        'Line420
        '
        Me.Line420.Height = 0.0!
        Me.Line420.Left = 6.604167!
        Me.Line420.LineWeight = 0.0!
        Me.Line420.Name = "Line420"
        Me.Line420.Tag = ""
        Me.Line420.Top = 0.6145833!
        Me.Line420.Width = 1.364583!
        Me.Line420.X1 = 6.604167!
        Me.Line420.X2 = 7.96875!
        Me.Line420.Y1 = 0.6145833!
        Me.Line420.Y2 = 0.6145833!
        '
        'Label421
        '
        Me.Label421.Height = 0.1847222!
        Me.Label421.HyperLink = Nothing
        Me.Label421.Left = 0.0!
        Me.Label421.Name = "Label421"
        Me.Label421.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label421.Tag = ""
        Me.Label421.Text = "Mailing Address:"
        Me.Label421.Top = 0.625!
        Me.Label421.Width = 1.052083!
        '
        'txtProviderMailingAddress
        '
        Me.txtProviderMailingAddress.DataField = "ProviderMailingAddress"
        Me.txtProviderMailingAddress.Height = 0.1847222!
        Me.txtProviderMailingAddress.Left = 1.041667!
        Me.txtProviderMailingAddress.Name = "txtProviderMailingAddress"
        Me.txtProviderMailingAddress.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text-" &
    "align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderMailingAddress.Tag = "Source=ParentAddress"
        Me.txtProviderMailingAddress.Text = "ProviderMailingAddress"
        Me.txtProviderMailingAddress.Top = 0.625!
        Me.txtProviderMailingAddress.Width = 6.916667!
        '
        'Line423
        '
        Me.Line423.Height = 0.0!
        Me.Line423.Left = 1.041667!
        Me.Line423.LineWeight = 0.0!
        Me.Line423.Name = "Line423"
        Me.Line423.Tag = ""
        Me.Line423.Top = 0.8229167!
        Me.Line423.Width = 6.916666!
        Me.Line423.X1 = 1.041667!
        Me.Line423.X2 = 7.958333!
        Me.Line423.Y1 = 0.8229167!
        Me.Line423.Y2 = 0.8229167!
        '
        'Line430
        '
        Me.Line430.Height = 0.0!
        Me.Line430.Left = 5.083333!
        Me.Line430.LineWeight = 0.0!
        Me.Line430.Name = "Line430"
        Me.Line430.Tag = ""
        Me.Line430.Top = 0.4069445!
        Me.Line430.Width = 2.875!
        Me.Line430.X1 = 5.083333!
        Me.Line430.X2 = 7.958333!
        Me.Line430.Y1 = 0.4069445!
        Me.Line430.Y2 = 0.4069445!
        '
        'ParentNameHeader
        '
        Me.ParentNameHeader.DataField = "ParentName"
        Me.ParentNameHeader.Height = 0.0!
        Me.ParentNameHeader.Name = "ParentNameHeader"
        '
        'ParentNameFooter
        '
        Me.ParentNameFooter.Height = 0.0!
        Me.ParentNameFooter.Name = "ParentNameFooter"
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.DataField = "ProviderName"
        Me.ProviderNameHeader.Height = 0.0!
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'ProviderNameFooter
        '
        Me.ProviderNameFooter.Height = 0.0!
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
        '
        'CertificateFamilyReport_IxroTo
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\reportuser\Documents\ActiveRe" &
    "portsImport2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCertificate_Family_obvoToRenroRio]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.979167!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ParentNameHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.ParentNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ital" &
            "ic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularWeeklyHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularFullTimeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularPartTimeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularScheduleDetailID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationWeeklyHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationFullTimeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationPartTimeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label404, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label405, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationScheduleDetailID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label446, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAmendment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCertificate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistExt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label425, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAmendmentText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCaseManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblApproval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCaseManagerDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblApprovalDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRegularSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label389, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label325, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label429, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label333, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label335, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label341, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label342, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label343, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label344, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label346, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label377, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label378, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label379, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label382, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label384, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label385, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label386, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label387, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label388, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label406, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label410, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildDOB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label337, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label302, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegistrationMaterials, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label428, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label357, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelephoneNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label216, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayeeName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label376, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label418, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderPhoneNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label421, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderMailingAddress, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class

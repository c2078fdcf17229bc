Partial Class CertificateReport_DradaBex
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CertificateReport_DradaBex))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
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
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.subRegSchedule = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.txtNoDetail = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.subVacSchedule = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Label446 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ProgramNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProgramNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.subText = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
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
        Me.subFixedFees = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.ScheduleIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label414 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label127 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAddress1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label415 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label416 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label417 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label418 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label419 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label420 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label421 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label430 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label368 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label322 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FeeRateType = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ScheduleIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.lblPayActualEnrolled = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblRateTypeCodes = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line369 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CoPayHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.CoPayFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.subCoPay = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.lblCoPay = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCSZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhoneExtension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCertificate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAgreement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label446, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label414, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label415, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label416, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label417, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label418, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label419, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label420, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label421, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label430, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label322, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FeeRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPayActualEnrolled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRateTypeCodes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCoPay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtAgencyName, Me.txtAgencyAddress1, Me.txtAgencyCSZ, Me.txtAgencyPhoneExtension, Me.lblCertificate, Me.Line263, Me.txtSpecialist, Me.Label125, Me.Line153, Me.lblAgreement, Me.LogoImage})
        Me.PageHeader.Height = 1.458333!
        Me.PageHeader.Name = "PageHeader"
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.2916667!
        Me.txtAgencyName.Left = 0.0!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.0!
        Me.txtAgencyName.Width = 8.0!
        '
        'txtAgencyAddress1
        '
        Me.txtAgencyAddress1.DataField = "Address1"
        Me.txtAgencyAddress1.Height = 0.2916667!
        Me.txtAgencyAddress1.Left = 0.0!
        Me.txtAgencyAddress1.Name = "txtAgencyAddress1"
        Me.txtAgencyAddress1.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtAgencyAddress1.Tag = ""
        Me.txtAgencyAddress1.Text = "Address1"
        Me.txtAgencyAddress1.Top = 0.2916667!
        Me.txtAgencyAddress1.Width = 8.0!
        '
        'txtAgencyCSZ
        '
        Me.txtAgencyCSZ.DataField = "AgencyCSZ"
        Me.txtAgencyCSZ.Height = 0.2916667!
        Me.txtAgencyCSZ.Left = 0.0!
        Me.txtAgencyCSZ.Name = "txtAgencyCSZ"
        Me.txtAgencyCSZ.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtAgencyCSZ.Tag = ""
        Me.txtAgencyCSZ.Text = "AgencyCSZ"
        Me.txtAgencyCSZ.Top = 0.5833333!
        Me.txtAgencyCSZ.Width = 8.0!
        '
        'txtAgencyPhoneExtension
        '
        Me.txtAgencyPhoneExtension.DataField = "AgencyPhoneExtension"
        Me.txtAgencyPhoneExtension.Height = 0.25!
        Me.txtAgencyPhoneExtension.Left = 0.0!
        Me.txtAgencyPhoneExtension.Name = "txtAgencyPhoneExtension"
        Me.txtAgencyPhoneExtension.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtAgencyPhoneExtension.Tag = ""
        Me.txtAgencyPhoneExtension.Text = "AgencyPhoneExtension"
        Me.txtAgencyPhoneExtension.Top = 0.875!
        Me.txtAgencyPhoneExtension.Width = 8.0!
        '
        'lblCertificate
        '
        Me.lblCertificate.Height = 0.25!
        Me.lblCertificate.HyperLink = Nothing
        Me.lblCertificate.Left = 0.0!
        Me.lblCertificate.Name = "lblCertificate"
        Me.lblCertificate.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: center"
        Me.lblCertificate.Tag = ""
        Me.lblCertificate.Text = "CHILD CARE CERTIFICATE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "
        Me.lblCertificate.Top = 1.208333!
        Me.lblCertificate.Width = 8.0!
        '
        'Line263
        '
        Me.Line263.Height = 0.0!
        Me.Line263.Left = 0.0!
        Me.Line263.LineWeight = 3.0!
        Me.Line263.Name = "Line263"
        Me.Line263.Tag = ""
        Me.Line263.Top = 1.208333!
        Me.Line263.Width = 8.0!
        Me.Line263.X1 = 0.0!
        Me.Line263.X2 = 8.0!
        Me.Line263.Y1 = 1.208333!
        Me.Line263.Y2 = 1.208333!
        '
        'txtSpecialist
        '
        Me.txtSpecialist.DataField = "SpecialistName"
        Me.txtSpecialist.Height = 0.15625!
        Me.txtSpecialist.Left = 6.0!
        Me.txtSpecialist.Name = "txtSpecialist"
        Me.txtSpecialist.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtSpecialist.Tag = ""
        Me.txtSpecialist.Text = "SpecialistName"
        Me.txtSpecialist.Top = 0.9583333!
        Me.txtSpecialist.Width = 1.917!
        '
        'Label125
        '
        Me.Label125.Height = 0.15625!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 5.416667!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label125.Tag = ""
        Me.Label125.Text = "Specialist:"
        Me.Label125.Top = 0.9583333!
        Me.Label125.Width = 0.5416667!
        '
        'Line153
        '
        Me.Line153.Height = 0.0!
        Me.Line153.Left = 6.0!
        Me.Line153.LineWeight = 0.0!
        Me.Line153.Name = "Line153"
        Me.Line153.Tag = ""
        Me.Line153.Top = 1.125!
        Me.Line153.Width = 1.917!
        Me.Line153.X1 = 6.0!
        Me.Line153.X2 = 7.917!
        Me.Line153.Y1 = 1.125!
        Me.Line153.Y2 = 1.125!
        '
        'lblAgreement
        '
        Me.lblAgreement.Height = 0.25!
        Me.lblAgreement.HyperLink = Nothing
        Me.lblAgreement.Left = 0.0!
        Me.lblAgreement.Name = "lblAgreement"
        Me.lblAgreement.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: center"
        Me.lblAgreement.Tag = ""
        Me.lblAgreement.Text = "CHILD CARE AGREEMENT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblAgreement.Top = 1.208333!
        Me.lblAgreement.Width = 8.0!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanShrink = True
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.subRegSchedule, Me.txtNoDetail, Me.subVacSchedule})
        Me.Detail.Height = 0.1458333!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'subRegSchedule
        '
        Me.subRegSchedule.CloseBorder = False
        Me.subRegSchedule.Height = 0.1659722!
        Me.subRegSchedule.Left = 0.0!
        Me.subRegSchedule.Name = "subRegSchedule"
        Me.subRegSchedule.Report = Nothing
        Me.subRegSchedule.ReportName = "Certificate_DradaBex_RegularSchedule"
        Me.subRegSchedule.Top = 0.0!
        Me.subRegSchedule.Width = 4.0!
        '
        'txtNoDetail
        '
        Me.txtNoDetail.Height = 0.1666667!
        Me.txtNoDetail.Left = 0.0!
        Me.txtNoDetail.Name = "txtNoDetail"
        Me.txtNoDetail.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtNoDetail.Tag = ""
        Me.txtNoDetail.Text = "  No day or rate information has been entered for this schedule."
        Me.txtNoDetail.Top = 0.0!
        Me.txtNoDetail.Visible = False
        Me.txtNoDetail.Width = 8.0!
        '
        'subVacSchedule
        '
        Me.subVacSchedule.CloseBorder = False
        Me.subVacSchedule.Height = 0.166!
        Me.subVacSchedule.Left = 4.0!
        Me.subVacSchedule.Name = "subVacSchedule"
        Me.subVacSchedule.Report = Nothing
        Me.subVacSchedule.ReportName = "Certificate_DradaBex_VacationSchedule"
        Me.subVacSchedule.Top = 0.001!
        Me.subVacSchedule.Width = 4.013!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label446, Me.ReportInfo2, Me.ReportInfo1})
        Me.PageFooter.Name = "PageFooter"
        '
        'Label446
        '
        Me.Label446.Height = 0.1666667!
        Me.Label446.HyperLink = Nothing
        Me.Label446.Left = 6.375!
        Me.Label446.Name = "Label446"
        Me.Label446.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set" &
    ": 1"
        Me.Label446.Tag = ""
        Me.Label446.Text = "Print Date:"
        Me.Label446.Top = 3.72529E-09!
        Me.Label446.Width = 0.5833333!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "{RunDateTime:M/d/yyyy}"
        Me.ReportInfo2.Height = 0.166!
        Me.ReportInfo2.Left = 7.032!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.ReportInfo2.Top = 0.0003333278!
        Me.ReportInfo2.Width = 0.9680001!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "CDC 181 P. {PageNumber} (1/98)"
        Me.ReportInfo1.Height = 0.1979167!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-family: Times New Roman; font-size: 9pt"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 2.448!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ProgramNameHeader
        '
        Me.ProgramNameHeader.DataField = "ProgramName"
        Me.ProgramNameHeader.Height = 0.0!
        Me.ProgramNameHeader.Name = "ProgramNameHeader"
        '
        'ProgramNameFooter
        '
        Me.ProgramNameFooter.CanShrink = True
        Me.ProgramNameFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.subText})
        Me.ProgramNameFooter.Name = "ProgramNameFooter"
        Me.ProgramNameFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'subText
        '
        Me.subText.CloseBorder = False
        Me.subText.Height = 0.2076389!
        Me.subText.Left = 0.0!
        Me.subText.Name = "subText"
        Me.subText.Report = Nothing
        Me.subText.ReportName = "CertificateReport_Text"
        Me.subText.Top = 0.0!
        Me.subText.Width = 7.989583!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0.0!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label242, Me.txtProviderPayeeName, Me.txtMemo, Me.txtMemoOverRMR, Me.Label175, Me.txtProviderAddress, Me.Label178, Me.txtProviderID, Me.Line180, Me.Line182, Me.Label206, Me.Label213, Me.Label215, Me.Label216, Me.txtProviderType, Me.Line220, Me.Line241, Me.txtProviderTypeID, Me.txtProviderPayeeNameLabel, Me.chkAboveRMR, Me.chkNonZeroCoPay, Me.chkSiblingDiscount, Me.subFixedFees})
        Me.ProviderIDFooter.Height = 1.208832!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'Label242
        '
        Me.Label242.Height = 0.1666667!
        Me.Label242.HyperLink = Nothing
        Me.Label242.Left = 0.0!
        Me.Label242.Name = "Label242"
        Me.Label242.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label242.Tag = ""
        Me.Label242.Text = "Notes:"
        Me.Label242.Top = 0.0!
        Me.Label242.Width = 0.4583333!
        '
        'txtProviderPayeeName
        '
        Me.txtProviderPayeeName.DataField = "ProviderPayeeName"
        Me.txtProviderPayeeName.Height = 0.15625!
        Me.txtProviderPayeeName.Left = 0.9895833!
        Me.txtProviderPayeeName.Name = "txtProviderPayeeName"
        Me.txtProviderPayeeName.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtProviderPayeeName.Tag = "Source=ParentName"
        Me.txtProviderPayeeName.Text = "ProviderPayeeName"
        Me.txtProviderPayeeName.Top = 0.23!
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
        Me.txtMemo.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtMemo.Tag = ""
        Me.txtMemo.Text = "Memo"
        Me.txtMemo.Top = 0.0!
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
        Me.txtMemoOverRMR.Top = 0.0!
        Me.txtMemoOverRMR.Width = 7.541667!
        '
        'Label175
        '
        Me.Label175.Height = 0.1770833!
        Me.Label175.HyperLink = Nothing
        Me.Label175.Left = 0.0!
        Me.Label175.Name = "Label175"
        Me.Label175.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label175.Tag = ""
        Me.Label175.Text = "Provider Address:"
        Me.Label175.Top = 0.4070833!
        Me.Label175.Width = 7.4375!
        '
        'txtProviderAddress
        '
        Me.txtProviderAddress.DataField = "ProviderAddress"
        Me.txtProviderAddress.Height = 0.15625!
        Me.txtProviderAddress.Left = 1.145833!
        Me.txtProviderAddress.Name = "txtProviderAddress"
        Me.txtProviderAddress.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtProviderAddress.Tag = ""
        Me.txtProviderAddress.Text = "ProviderAddress"
        Me.txtProviderAddress.Top = 0.4070833!
        Me.txtProviderAddress.Width = 6.1875!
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
        Me.Label178.Text = "Provider ID:"
        Me.Label178.Top = 0.2404166!
        Me.Label178.Width = 1.84375!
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
        Me.txtProviderID.Top = 0.2404166!
        Me.txtProviderID.Width = 1.072917!
        '
        'Line180
        '
        Me.Line180.Height = 0.0!
        Me.Line180.Left = 0.9479167!
        Me.Line180.LineWeight = 0.0!
        Me.Line180.Name = "Line180"
        Me.Line180.Tag = ""
        Me.Line180.Top = 0.3966667!
        Me.Line180.Width = 4.614583!
        Me.Line180.X1 = 0.9479167!
        Me.Line180.X2 = 5.5625!
        Me.Line180.Y1 = 0.3966667!
        Me.Line180.Y2 = 0.3966667!
        '
        'Line182
        '
        Me.Line182.Height = 0.0!
        Me.Line182.Left = 1.09375!
        Me.Line182.LineWeight = 0.0!
        Me.Line182.Name = "Line182"
        Me.Line182.Tag = ""
        Me.Line182.Top = 0.5633333!
        Me.Line182.Width = 6.354167!
        Me.Line182.X1 = 1.09375!
        Me.Line182.X2 = 7.447917!
        Me.Line182.Y1 = 0.5633333!
        Me.Line182.Y2 = 0.5633333!
        '
        'Label206
        '
        Me.Label206.Height = 0.1770833!
        Me.Label206.HyperLink = Nothing
        Me.Label206.Left = 0.01!
        Me.Label206.Name = "Label206"
        Me.Label206.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label206.Tag = ""
        Me.Label206.Text = "Sibling Discount"
        Me.Label206.Top = 0.813!
        Me.Label206.Width = 1.041667!
        '
        'Label213
        '
        Me.Label213.Height = 0.15625!
        Me.Label213.HyperLink = Nothing
        Me.Label213.Left = 1.676667!
        Me.Label213.Name = "Label213"
        Me.Label213.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label213.Tag = ""
        Me.Label213.Text = "Any sibling discount is included  in the above rates"
        Me.Label213.Top = 0.8025833!
        Me.Label213.Width = 2.583333!
        '
        'Label215
        '
        Me.Label215.Height = 0.1770833!
        Me.Label215.HyperLink = Nothing
        Me.Label215.Left = 1.374583!
        Me.Label215.Name = "Label215"
        Me.Label215.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label215.Tag = ""
        Me.Label215.Text = "Yes"
        Me.Label215.Top = 0.813!
        Me.Label215.Width = 0.2604167!
        '
        'Label216
        '
        Me.Label216.Height = 0.1770833!
        Me.Label216.HyperLink = Nothing
        Me.Label216.Left = 0.01!
        Me.Label216.Name = "Label216"
        Me.Label216.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label216.Tag = ""
        Me.Label216.Text = "Type of care:"
        Me.Label216.Top = 1.000499!
        Me.Label216.Width = 5.604167!
        '
        'txtProviderType
        '
        Me.txtProviderType.DataField = "ProviderType"
        Me.txtProviderType.Height = 0.15625!
        Me.txtProviderType.Left = 0.885!
        Me.txtProviderType.Name = "txtProviderType"
        Me.txtProviderType.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtProviderType.Tag = ""
        Me.txtProviderType.Text = "ProviderType"
        Me.txtProviderType.Top = 1.000499!
        Me.txtProviderType.Width = 4.708333!
        '
        'Line220
        '
        Me.Line220.Height = 0.0!
        Me.Line220.Left = 1.676667!
        Me.Line220.LineWeight = 0.0!
        Me.Line220.Name = "Line220"
        Me.Line220.Tag = ""
        Me.Line220.Top = 0.9588333!
        Me.Line220.Width = 2.541666!
        Me.Line220.X1 = 1.676667!
        Me.Line220.X2 = 4.218333!
        Me.Line220.Y1 = 0.9588333!
        Me.Line220.Y2 = 0.9588333!
        '
        'Line241
        '
        Me.Line241.Height = 0.0!
        Me.Line241.Left = 6.375!
        Me.Line241.LineWeight = 0.0!
        Me.Line241.Name = "Line241"
        Me.Line241.Tag = ""
        Me.Line241.Top = 0.38625!
        Me.Line241.Width = 1.083333!
        Me.Line241.X1 = 6.375!
        Me.Line241.X2 = 7.458333!
        Me.Line241.Y1 = 0.38625!
        Me.Line241.Y2 = 0.38625!
        '
        'txtProviderTypeID
        '
        Me.txtProviderTypeID.DataField = "ProviderTypeID"
        Me.txtProviderTypeID.Height = 0.15625!
        Me.txtProviderTypeID.Left = 5.676667!
        Me.txtProviderTypeID.Name = "txtProviderTypeID"
        Me.txtProviderTypeID.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtProviderTypeID.Tag = ""
        Me.txtProviderTypeID.Text = "ProviderTypeID"
        Me.txtProviderTypeID.Top = 1.010917!
        Me.txtProviderTypeID.Visible = False
        Me.txtProviderTypeID.Width = 1.34375!
        '
        'txtProviderPayeeNameLabel
        '
        Me.txtProviderPayeeNameLabel.DataField = "ProviderPayeeLabel"
        Me.txtProviderPayeeNameLabel.Height = 0.1666667!
        Me.txtProviderPayeeNameLabel.Left = 0.0!
        Me.txtProviderPayeeNameLabel.Name = "txtProviderPayeeNameLabel"
        Me.txtProviderPayeeNameLabel.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtProviderPayeeNameLabel.Tag = "Source=ParentName"
        Me.txtProviderPayeeNameLabel.Text = "ProviderPayeeLabel"
        Me.txtProviderPayeeNameLabel.Top = 0.23!
        Me.txtProviderPayeeNameLabel.Width = 0.9375!
        '
        'chkAboveRMR
        '
        Me.chkAboveRMR.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAboveRMR.DataField = "AboveRMR"
        Me.chkAboveRMR.Height = 0.167!
        Me.chkAboveRMR.Left = 5.354!
        Me.chkAboveRMR.Name = "chkAboveRMR"
        Me.chkAboveRMR.Style = ""
        Me.chkAboveRMR.Text = ""
        Me.chkAboveRMR.Top = 0.0!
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
        Me.chkNonZeroCoPay.Top = 0.0!
        Me.chkNonZeroCoPay.Visible = False
        Me.chkNonZeroCoPay.Width = 0.2080001!
        '
        'chkSiblingDiscount
        '
        Me.chkSiblingDiscount.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkSiblingDiscount.DataField = "SiblingDiscount"
        Me.chkSiblingDiscount.Height = 0.177!
        Me.chkSiblingDiscount.Left = 1.093!
        Me.chkSiblingDiscount.Name = "chkSiblingDiscount"
        Me.chkSiblingDiscount.Style = ""
        Me.chkSiblingDiscount.Text = ""
        Me.chkSiblingDiscount.Top = 0.8129167!
        Me.chkSiblingDiscount.Width = 0.2810001!
        '
        'subFixedFees
        '
        Me.subFixedFees.CloseBorder = False
        Me.subFixedFees.Height = 0.2289999!
        Me.subFixedFees.Left = 0.0!
        Me.subFixedFees.Name = "subFixedFees"
        Me.subFixedFees.Report = Nothing
        Me.subFixedFees.ReportName = "CertificateReport_FixedFee"
        Me.subFixedFees.Top = 0.5840001!
        Me.subFixedFees.Width = 7.989583!
        '
        'ScheduleIDHeader
        '
        Me.ScheduleIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1, Me.Label414, Me.Label127, Me.Label32, Me.Label33, Me.txtParentName, Me.txtAddress1, Me.txtChildName, Me.Label128, Me.txtChildID, Me.Label130, Me.txtChildDOB, Me.Label132, Me.txtAge, Me.Label134, Me.txtFamilyID, Me.Label136, Me.txtStartDate, Me.txtStopDate, Me.lblStopDate, Me.lblCertificateRedeemable, Me.Line143, Me.Line144, Me.Line145, Me.Line146, Me.Line147, Me.Line148, Me.Line149, Me.lblCertificateNontransferrable, Me.txtSchedule, Me.lblScheduleID, Me.lnScheduleID, Me.txtFullTimeFee, Me.txtPartTimeFee, Me.Label452, Me.Line453, Me.Line454, Me.Label449, Me.Label451, Me.lblAgreementRedeemable, Me.lblAgreementNontransferrable, Me.lnStopDate, Me.Line150, Me.txtFamilyFeeEffectiveDate, Me.lblFamilyFeeEffectiveDate, Me.Line1, Me.txtProgramName, Me.Line2, Me.Label1, Me.Label240, Me.Label294, Me.Line295, Me.Line304, Me.Label325, Me.Label327, Me.Label305, Me.Label306, Me.Label307, Me.Label303, Me.Label326, Me.Label375, Me.Label376, Me.Label429, Me.Label413, Me.Label415, Me.Label416, Me.Label417, Me.Label418, Me.Label419, Me.Label420, Me.Label421, Me.Label430, Me.Label368, Me.Label322, Me.FeeRateType})
        Me.ScheduleIDHeader.DataField = "ScheduleID"
        Me.ScheduleIDHeader.Height = 2.156834!
        Me.ScheduleIDHeader.Name = "ScheduleIDHeader"
        '
        'Shape1
        '
        Me.Shape1.Height = 0.5420001!
        Me.Shape1.Left = 0.0!
        Me.Shape1.LineWeight = 2.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 1.594!
        Me.Shape1.Width = 8.0!
        '
        'Label414
        '
        Me.Label414.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label414.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label414.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label414.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label414.Height = 0.1876668!
        Me.Label414.HyperLink = Nothing
        Me.Label414.Left = 7.469!
        Me.Label414.Name = "Label414"
        Me.Label414.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label414.Tag = "DetachedLabel"
        Me.Label414.Text = " PT"
        Me.Label414.Top = 1.947!
        Me.Label414.Width = 0.5310001!
        '
        'Label127
        '
        Me.Label127.Height = 0.1770833!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 0.0!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label127.Tag = ""
        Me.Label127.Text = "Child's Name:"
        Me.Label127.Top = 0.6039166!
        Me.Label127.Width = 3.5625!
        '
        'Label32
        '
        Me.Label32.Height = 0.1770833!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.0!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label32.Tag = ""
        Me.Label32.Text = "Parent Name:"
        Me.Label32.Top = 0.781!
        Me.Label32.Width = 5.604167!
        '
        'Label33
        '
        Me.Label33.Height = 0.1666667!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.0!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label33.Tag = ""
        Me.Label33.Text = "Parent's Address:"
        Me.Label33.Top = 0.9476666!
        Me.Label33.Width = 7.4375!
        '
        'txtParentName
        '
        Me.txtParentName.DataField = "ParentName"
        Me.txtParentName.Height = 0.15625!
        Me.txtParentName.Left = 0.875!
        Me.txtParentName.Name = "txtParentName"
        Me.txtParentName.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtParentName.Tag = "Source=ParentName"
        Me.txtParentName.Text = "FamilyName"
        Me.txtParentName.Top = 0.781!
        Me.txtParentName.Width = 4.708333!
        '
        'txtAddress1
        '
        Me.txtAddress1.DataField = "ParentAddress"
        Me.txtAddress1.Height = 0.15625!
        Me.txtAddress1.Left = 1.041667!
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtAddress1.Tag = "Source=ParentAddress"
        Me.txtAddress1.Text = "ParentAddress"
        Me.txtAddress1.Top = 0.9476666!
        Me.txtAddress1.Width = 6.375!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1458333!
        Me.txtChildName.Left = 0.875!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.6143333!
        Me.txtChildName.Width = 2.666667!
        '
        'Label128
        '
        Me.Label128.Height = 0.1770833!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 3.583333!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label128.Tag = ""
        Me.Label128.Text = "Child's ID:"
        Me.Label128.Top = 0.6039166!
        Me.Label128.Width = 1.229167!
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
        Me.txtChildID.Top = 0.6143333!
        Me.txtChildID.Width = 0.6145833!
        '
        'Label130
        '
        Me.Label130.Height = 0.1770833!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 4.833333!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label130.Tag = ""
        Me.Label130.Text = "DOB:"
        Me.Label130.Top = 0.6039166!
        Me.Label130.Width = 1.229167!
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
        Me.txtChildDOB.Top = 0.6143333!
        Me.txtChildDOB.Width = 0.8229167!
        '
        'Label132
        '
        Me.Label132.Height = 0.1770833!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 6.208333!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label132.Tag = ""
        Me.Label132.Text = "Age:"
        Me.Label132.Top = 0.6039166!
        Me.Label132.Width = 1.229167!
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
        Me.txtAge.Top = 0.6143333!
        Me.txtAge.Width = 0.90625!
        '
        'Label134
        '
        Me.Label134.Height = 0.1666667!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 5.708333!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label134.Tag = ""
        Me.Label134.Text = "Family ID:"
        Me.Label134.Top = 0.781!
        Me.Label134.Width = 0.625!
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
        Me.txtFamilyID.Top = 0.781!
        Me.txtFamilyID.Width = 1.072917!
        '
        'Label136
        '
        Me.Label136.Height = 0.1666667!
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = 0.0!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label136.Tag = ""
        Me.Label136.Text = "Effective Date:   Beginning:                                                                                           "
        Me.Label136.Top = 1.364333!
        Me.Label136.Width = 1.583333!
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
        Me.txtStartDate.Top = 1.364333!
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
        Me.txtStopDate.Top = 1.364333!
        Me.txtStopDate.Width = 2.5625!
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
        Me.lblStopDate.Text = "Ending:                                                                                           "
        Me.lblStopDate.Top = 1.364333!
        Me.lblStopDate.Width = 0.4583333!
        '
        'lblCertificateRedeemable
        '
        Me.lblCertificateRedeemable.Height = 0.1770833!
        Me.lblCertificateRedeemable.HyperLink = Nothing
        Me.lblCertificateRedeemable.Left = 0.0!
        Me.lblCertificateRedeemable.Name = "lblCertificateRedeemable"
        Me.lblCertificateRedeemable.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.lblCertificateRedeemable.Tag = ""
        Me.lblCertificateRedeemable.Text = "This certificate is redeemable for child care services only for the time indicat" &
    "ed and for the child listed on this certificate."
        Me.lblCertificateRedeemable.Top = 0.281!
        Me.lblCertificateRedeemable.Width = 7.458333!
        '
        'Line143
        '
        Me.Line143.Height = 0.0!
        Me.Line143.Left = 0.8854167!
        Me.Line143.LineWeight = 0.0!
        Me.Line143.Name = "Line143"
        Me.Line143.Tag = ""
        Me.Line143.Top = 0.7705833!
        Me.Line143.Width = 2.677083!
        Me.Line143.X1 = 0.8854167!
        Me.Line143.X2 = 3.5625!
        Me.Line143.Y1 = 0.7705833!
        Me.Line143.Y2 = 0.7705833!
        '
        'Line144
        '
        Me.Line144.Height = 0.0!
        Me.Line144.Left = 4.229167!
        Me.Line144.LineWeight = 0.0!
        Me.Line144.Name = "Line144"
        Me.Line144.Tag = ""
        Me.Line144.Top = 0.7705833!
        Me.Line144.Width = 0.59375!
        Me.Line144.X1 = 4.229167!
        Me.Line144.X2 = 4.822917!
        Me.Line144.Y1 = 0.7705833!
        Me.Line144.Y2 = 0.7705833!
        '
        'Line145
        '
        Me.Line145.Height = 0.0!
        Me.Line145.Left = 5.21875!
        Me.Line145.LineWeight = 0.0!
        Me.Line145.Name = "Line145"
        Me.Line145.Tag = ""
        Me.Line145.Top = 0.7705833!
        Me.Line145.Width = 0.833333!
        Me.Line145.X1 = 5.21875!
        Me.Line145.X2 = 6.052083!
        Me.Line145.Y1 = 0.7705833!
        Me.Line145.Y2 = 0.7705833!
        '
        'Line146
        '
        Me.Line146.Height = 0.0!
        Me.Line146.Left = 6.520833!
        Me.Line146.LineWeight = 0.0!
        Me.Line146.Name = "Line146"
        Me.Line146.Tag = ""
        Me.Line146.Top = 0.7705833!
        Me.Line146.Width = 0.916667!
        Me.Line146.X1 = 6.520833!
        Me.Line146.X2 = 7.4375!
        Me.Line146.Y1 = 0.7705833!
        Me.Line146.Y2 = 0.7705833!
        '
        'Line147
        '
        Me.Line147.Height = 0.0!
        Me.Line147.Left = 0.8854167!
        Me.Line147.LineWeight = 0.0!
        Me.Line147.Name = "Line147"
        Me.Line147.Tag = ""
        Me.Line147.Top = 0.93725!
        Me.Line147.Width = 4.697223!
        Me.Line147.X1 = 0.8854167!
        Me.Line147.X2 = 5.582639!
        Me.Line147.Y1 = 0.93725!
        Me.Line147.Y2 = 0.93725!
        '
        'Line148
        '
        Me.Line148.Height = 0.0!
        Me.Line148.Left = 6.333333!
        Me.Line148.LineWeight = 0.0!
        Me.Line148.Name = "Line148"
        Me.Line148.Tag = ""
        Me.Line148.Top = 0.93725!
        Me.Line148.Width = 1.083334!
        Me.Line148.X1 = 6.333333!
        Me.Line148.X2 = 7.416667!
        Me.Line148.Y1 = 0.93725!
        Me.Line148.Y2 = 0.93725!
        '
        'Line149
        '
        Me.Line149.Height = 0.0!
        Me.Line149.Left = 1.0!
        Me.Line149.LineWeight = 0.0!
        Me.Line149.Name = "Line149"
        Me.Line149.Tag = ""
        Me.Line149.Top = 1.103917!
        Me.Line149.Width = 6.416667!
        Me.Line149.X1 = 1.0!
        Me.Line149.X2 = 7.416667!
        Me.Line149.Y1 = 1.103917!
        Me.Line149.Y2 = 1.103917!
        '
        'lblCertificateNontransferrable
        '
        Me.lblCertificateNontransferrable.Height = 0.1666667!
        Me.lblCertificateNontransferrable.HyperLink = Nothing
        Me.lblCertificateNontransferrable.Left = 0.0!
        Me.lblCertificateNontransferrable.Name = "lblCertificateNontransferrable"
        Me.lblCertificateNontransferrable.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "1"
        Me.lblCertificateNontransferrable.Tag = ""
        Me.lblCertificateNontransferrable.Text = "This certificate is non-transferrable"
        Me.lblCertificateNontransferrable.Top = 0.4476666!
        Me.lblCertificateNontransferrable.Width = 2.208333!
        '
        'txtSchedule
        '
        Me.txtSchedule.DataField = "ScheduleID"
        Me.txtSchedule.Height = 0.1666667!
        Me.txtSchedule.Left = 4.198!
        Me.txtSchedule.Name = "txtSchedule"
        Me.txtSchedule.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtSchedule.Tag = ""
        Me.txtSchedule.Text = "ScheduleID"
        Me.txtSchedule.Top = 0.07300001!
        Me.txtSchedule.Width = 0.5416667!
        '
        'lblScheduleID
        '
        Me.lblScheduleID.Height = 0.1875!
        Me.lblScheduleID.HyperLink = Nothing
        Me.lblScheduleID.Left = 3.323!
        Me.lblScheduleID.Name = "lblScheduleID"
        Me.lblScheduleID.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblScheduleID.Tag = ""
        Me.lblScheduleID.Text = "Schedule ID:"
        Me.lblScheduleID.Top = 0.07300001!
        Me.lblScheduleID.Width = 0.78125!
        '
        'lnScheduleID
        '
        Me.lnScheduleID.Height = 0.0!
        Me.lnScheduleID.Left = 4.198!
        Me.lnScheduleID.LineWeight = 0.0!
        Me.lnScheduleID.Name = "lnScheduleID"
        Me.lnScheduleID.Tag = ""
        Me.lnScheduleID.Top = 0.2500834!
        Me.lnScheduleID.Width = 0.552084!
        Me.lnScheduleID.X1 = 4.198!
        Me.lnScheduleID.X2 = 4.750084!
        Me.lnScheduleID.Y1 = 0.2500834!
        Me.lnScheduleID.Y2 = 0.2500834!
        '
        'txtFullTimeFee
        '
        Me.txtFullTimeFee.DataField = "FullTimeFee"
        Me.txtFullTimeFee.Height = 0.1666667!
        Me.txtFullTimeFee.Left = 2.219!
        Me.txtFullTimeFee.Name = "txtFullTimeFee"
        Me.txtFullTimeFee.OutputFormat = resources.GetString("txtFullTimeFee.OutputFormat")
        Me.txtFullTimeFee.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtFullTimeFee.Tag = ""
        Me.txtFullTimeFee.Text = "FullTimeFee"
        Me.txtFullTimeFee.Top = 1.115!
        Me.txtFullTimeFee.Width = 0.5!
        '
        'txtPartTimeFee
        '
        Me.txtPartTimeFee.DataField = "PartTimeFee"
        Me.txtPartTimeFee.Height = 0.1666667!
        Me.txtPartTimeFee.Left = 3.510667!
        Me.txtPartTimeFee.Name = "txtPartTimeFee"
        Me.txtPartTimeFee.OutputFormat = resources.GetString("txtPartTimeFee.OutputFormat")
        Me.txtPartTimeFee.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtPartTimeFee.Tag = ""
        Me.txtPartTimeFee.Text = "PartTimeFee"
        Me.txtPartTimeFee.Top = 1.115!
        Me.txtPartTimeFee.Width = 0.5!
        '
        'Label452
        '
        Me.Label452.Height = 0.1666667!
        Me.Label452.HyperLink = Nothing
        Me.Label452.Left = 0.0!
        Me.Label452.Name = "Label452"
        Me.Label452.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label452.Tag = ""
        Me.Label452.Text = "Family Fees:"
        Me.Label452.Top = 1.114333!
        Me.Label452.Width = 0.875!
        '
        'Line453
        '
        Me.Line453.Height = 0.0!
        Me.Line453.Left = 2.219!
        Me.Line453.LineWeight = 0.0!
        Me.Line453.Name = "Line453"
        Me.Line453.Tag = ""
        Me.Line453.Top = 1.281666!
        Me.Line453.Width = 0.5!
        Me.Line453.X1 = 2.219!
        Me.Line453.X2 = 2.719!
        Me.Line453.Y1 = 1.281666!
        Me.Line453.Y2 = 1.281666!
        '
        'Line454
        '
        Me.Line454.Height = 0.0!
        Me.Line454.Left = 3.510667!
        Me.Line454.LineWeight = 0.0!
        Me.Line454.Name = "Line454"
        Me.Line454.Tag = ""
        Me.Line454.Top = 1.281666!
        Me.Line454.Width = 0.4999998!
        Me.Line454.X1 = 3.510667!
        Me.Line454.X2 = 4.010667!
        Me.Line454.Y1 = 1.281666!
        Me.Line454.Y2 = 1.281666!
        '
        'Label449
        '
        Me.Label449.Height = 0.1666667!
        Me.Label449.HyperLink = Nothing
        Me.Label449.Left = 0.875!
        Me.Label449.Name = "Label449"
        Me.Label449.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label449.Tag = ""
        Me.Label449.Text = "Full Time"
        Me.Label449.Top = 1.114333!
        Me.Label449.Width = 0.625!
        '
        'Label451
        '
        Me.Label451.Height = 0.1666667!
        Me.Label451.HyperLink = Nothing
        Me.Label451.Left = 2.844!
        Me.Label451.Name = "Label451"
        Me.Label451.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label451.Tag = ""
        Me.Label451.Text = "Part Time:"
        Me.Label451.Top = 1.115!
        Me.Label451.Width = 0.6666667!
        '
        'lblAgreementRedeemable
        '
        Me.lblAgreementRedeemable.Height = 0.1770833!
        Me.lblAgreementRedeemable.HyperLink = Nothing
        Me.lblAgreementRedeemable.Left = 0.0!
        Me.lblAgreementRedeemable.Name = "lblAgreementRedeemable"
        Me.lblAgreementRedeemable.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblAgreementRedeemable.Tag = ""
        Me.lblAgreementRedeemable.Text = "This agreement is redeemable for child care services only for the time indicated" &
    " and for the child listed on this certificate."
        Me.lblAgreementRedeemable.Top = 0.281!
        Me.lblAgreementRedeemable.Width = 7.458333!
        '
        'lblAgreementNontransferrable
        '
        Me.lblAgreementNontransferrable.Height = 0.1666667!
        Me.lblAgreementNontransferrable.HyperLink = Nothing
        Me.lblAgreementNontransferrable.Left = 0.0!
        Me.lblAgreementNontransferrable.Name = "lblAgreementNontransferrable"
        Me.lblAgreementNontransferrable.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "1"
        Me.lblAgreementNontransferrable.Tag = ""
        Me.lblAgreementNontransferrable.Text = "This agreement is non-transferrable"
        Me.lblAgreementNontransferrable.Top = 0.4476666!
        Me.lblAgreementNontransferrable.Width = 2.208333!
        '
        'lnStopDate
        '
        Me.lnStopDate.Height = 0.0!
        Me.lnStopDate.Left = 4.874667!
        Me.lnStopDate.LineWeight = 0.0!
        Me.lnStopDate.Name = "lnStopDate"
        Me.lnStopDate.Tag = ""
        Me.lnStopDate.Top = 1.530667!
        Me.lnStopDate.Width = 2.541666!
        Me.lnStopDate.X1 = 4.874667!
        Me.lnStopDate.X2 = 7.416333!
        Me.lnStopDate.Y1 = 1.530667!
        Me.lnStopDate.Y2 = 1.530667!
        '
        'Line150
        '
        Me.Line150.Height = 0.0!
        Me.Line150.Left = 1.583!
        Me.Line150.LineWeight = 0.0!
        Me.Line150.Name = "Line150"
        Me.Line150.Tag = ""
        Me.Line150.Top = 1.530667!
        Me.Line150.Width = 2.708333!
        Me.Line150.X1 = 1.583!
        Me.Line150.X2 = 4.291333!
        Me.Line150.Y1 = 1.530667!
        Me.Line150.Y2 = 1.530667!
        '
        'txtFamilyFeeEffectiveDate
        '
        Me.txtFamilyFeeEffectiveDate.DataField = "FamilyFeeEffectiveDate"
        Me.txtFamilyFeeEffectiveDate.Height = 0.1666667!
        Me.txtFamilyFeeEffectiveDate.Left = 5.708!
        Me.txtFamilyFeeEffectiveDate.Name = "txtFamilyFeeEffectiveDate"
        Me.txtFamilyFeeEffectiveDate.OutputFormat = resources.GetString("txtFamilyFeeEffectiveDate.OutputFormat")
        Me.txtFamilyFeeEffectiveDate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtFamilyFeeEffectiveDate.Tag = ""
        Me.txtFamilyFeeEffectiveDate.Text = "FamilyFeeEffectiveDate"
        Me.txtFamilyFeeEffectiveDate.Top = 1.115!
        Me.txtFamilyFeeEffectiveDate.Width = 1.7295!
        '
        'lblFamilyFeeEffectiveDate
        '
        Me.lblFamilyFeeEffectiveDate.Height = 0.1666667!
        Me.lblFamilyFeeEffectiveDate.HyperLink = Nothing
        Me.lblFamilyFeeEffectiveDate.Left = 4.042!
        Me.lblFamilyFeeEffectiveDate.Name = "lblFamilyFeeEffectiveDate"
        Me.lblFamilyFeeEffectiveDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
        Me.lblFamilyFeeEffectiveDate.Tag = ""
        Me.lblFamilyFeeEffectiveDate.Text = "Family Fee Effective Date:"
        Me.lblFamilyFeeEffectiveDate.Top = 1.115!
        Me.lblFamilyFeeEffectiveDate.Width = 1.583!
        '
        'Line1
        '
        Me.Line1.Height = 0.000666976!
        Me.Line1.Left = 5.708!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 1.281333!
        Me.Line1.Width = 1.708333!
        Me.Line1.X1 = 5.708!
        Me.Line1.X2 = 7.416333!
        Me.Line1.Y1 = 1.282!
        Me.Line1.Y2 = 1.281333!
        '
        'txtProgramName
        '
        Me.txtProgramName.DataField = "ProgramName"
        Me.txtProgramName.Height = 0.1666667!
        Me.txtProgramName.Left = 0.604!
        Me.txtProgramName.Name = "txtProgramName"
        Me.txtProgramName.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtProgramName.Tag = ""
        Me.txtProgramName.Text = "ProgramName"
        Me.txtProgramName.Top = 0.07300001!
        Me.txtProgramName.Width = 2.615!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.604!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.2500834!
        Me.Line2.Width = 2.615!
        Me.Line2.X1 = 0.604!
        Me.Line2.X2 = 3.219!
        Me.Line2.Y1 = 0.2500834!
        Me.Line2.Y2 = 0.2500834!
        '
        'Label1
        '
        Me.Label1.Height = 0.1875!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Program:"
        Me.Label1.Top = 0.07300001!
        Me.Label1.Width = 0.604!
        '
        'Label240
        '
        Me.Label240.Height = 0.1666667!
        Me.Label240.HyperLink = Nothing
        Me.Label240.Left = 0.0!
        Me.Label240.Name = "Label240"
        Me.Label240.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Label240.Tag = "DetachedLabel"
        Me.Label240.Text = "Regular Schedule"
        Me.Label240.Top = 1.615!
        Me.Label240.Width = 4.0!
        '
        'Label294
        '
        Me.Label294.Height = 0.1666667!
        Me.Label294.HyperLink = Nothing
        Me.Label294.Left = 4.010417!
        Me.Label294.Name = "Label294"
        Me.Label294.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Label294.Tag = "DetachedLabel"
        Me.Label294.Text = "Vacation Schedule"
        Me.Label294.Top = 1.615!
        Me.Label294.Width = 3.989583!
        '
        'Line295
        '
        Me.Line295.Height = 0.185833!
        Me.Line295.Left = 4.0!
        Me.Line295.LineWeight = 2.0!
        Me.Line295.Name = "Line295"
        Me.Line295.Tag = ""
        Me.Line295.Top = 1.594167!
        Me.Line295.Width = 0.0!
        Me.Line295.X1 = 4.0!
        Me.Line295.X2 = 4.0!
        Me.Line295.Y1 = 1.594167!
        Me.Line295.Y2 = 1.78!
        '
        'Line304
        '
        Me.Line304.Height = 0.01041698!
        Me.Line304.Left = 0.0!
        Me.Line304.LineWeight = 3.0!
        Me.Line304.Name = "Line304"
        Me.Line304.Tag = ""
        Me.Line304.Top = 1.781667!
        Me.Line304.Width = 8.0!
        Me.Line304.X1 = 0.0!
        Me.Line304.X2 = 8.0!
        Me.Line304.Y1 = 1.781667!
        Me.Line304.Y2 = 1.792084!
        '
        'Label325
        '
        Me.Label325.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label325.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label325.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label325.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label325.Height = 0.1666388!
        Me.Label325.HyperLink = Nothing
        Me.Label325.Left = 2.917!
        Me.Label325.Name = "Label325"
        Me.Label325.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label325.Tag = "DetachedLabel"
        Me.Label325.Text = " $ Rate"
        Me.Label325.Top = 1.781!
        Me.Label325.Width = 1.083!
        '
        'Label327
        '
        Me.Label327.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label327.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label327.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label327.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label327.Height = 0.1876668!
        Me.Label327.HyperLink = Nothing
        Me.Label327.Left = 3.458!
        Me.Label327.Name = "Label327"
        Me.Label327.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label327.Tag = "DetachedLabel"
        Me.Label327.Text = " PT"
        Me.Label327.Top = 1.948!
        Me.Label327.Width = 0.5419998!
        '
        'Label305
        '
        Me.Label305.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label305.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label305.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label305.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label305.Height = 0.3541388!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 0.803!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label305.Tag = "DetachedLabel"
        Me.Label305.Text = vbCrLf & "Days"
        Me.Label305.Top = 1.782!
        Me.Label305.Width = 0.312!
        '
        'Label306
        '
        Me.Label306.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label306.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label306.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label306.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label306.Height = 0.1673332!
        Me.Label306.HyperLink = Nothing
        Me.Label306.Left = 1.115!
        Me.Label306.Name = "Label306"
        Me.Label306.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label306.Tag = "DetachedLabel"
        Me.Label306.Text = "Regular Hours"
        Me.Label306.Top = 1.781!
        Me.Label306.Width = 1.802!
        '
        'Label307
        '
        Me.Label307.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label307.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label307.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label307.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label307.Height = 0.1876667!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 2.448!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label307.Tag = "DetachedLabel"
        Me.Label307.Text = "Total"
        Me.Label307.Top = 1.948!
        Me.Label307.Width = 0.4693611!
        '
        'Label303
        '
        Me.Label303.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label303.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label303.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label303.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label303.Height = 0.3548332!
        Me.Label303.HyperLink = Nothing
        Me.Label303.Left = 0.448!
        Me.Label303.Name = "Label303"
        Me.Label303.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label303.Tag = "DetachedLabel"
        Me.Label303.Text = "Rate Type*"
        Me.Label303.Top = 1.781!
        Me.Label303.Width = 0.3539167!
        '
        'Label326
        '
        Me.Label326.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label326.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label326.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label326.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label326.Height = 0.1876668!
        Me.Label326.HyperLink = Nothing
        Me.Label326.Left = 2.917!
        Me.Label326.Name = "Label326"
        Me.Label326.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label326.Tag = "DetachedLabel"
        Me.Label326.Text = " FT"
        Me.Label326.Top = 1.948!
        Me.Label326.Width = 0.5410001!
        '
        'Label375
        '
        Me.Label375.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label375.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label375.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label375.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label375.Height = 0.1876667!
        Me.Label375.HyperLink = Nothing
        Me.Label375.Left = 1.114!
        Me.Label375.Name = "Label375"
        Me.Label375.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label375.Tag = "DetachedLabel"
        Me.Label375.Text = "Start"
        Me.Label375.Top = 1.948!
        Me.Label375.Width = 0.6669999!
        '
        'Label376
        '
        Me.Label376.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label376.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label376.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label376.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label376.Height = 0.1876667!
        Me.Label376.HyperLink = Nothing
        Me.Label376.Left = 1.781!
        Me.Label376.Name = "Label376"
        Me.Label376.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label376.Tag = "DetachedLabel"
        Me.Label376.Text = "Stop"
        Me.Label376.Top = 1.948!
        Me.Label376.Width = 0.6669998!
        '
        'Label429
        '
        Me.Label429.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label429.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label429.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label429.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label429.Height = 0.3531388!
        Me.Label429.HyperLink = Nothing
        Me.Label429.Left = 0.24!
        Me.Label429.Name = "Label429"
        Me.Label429.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label429.Tag = ""
        Me.Label429.Text = vbCrLf & "Var"
        Me.Label429.Top = 1.782!
        Me.Label429.Width = 0.208!
        '
        'Label413
        '
        Me.Label413.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label413.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label413.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label413.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label413.Height = 0.1669444!
        Me.Label413.HyperLink = Nothing
        Me.Label413.Left = 6.917!
        Me.Label413.Name = "Label413"
        Me.Label413.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label413.Tag = "DetachedLabel"
        Me.Label413.Text = " $ Rate"
        Me.Label413.Top = 1.781!
        Me.Label413.Width = 1.083!
        '
        'Label415
        '
        Me.Label415.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label415.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label415.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label415.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label415.Height = 0.344!
        Me.Label415.HyperLink = Nothing
        Me.Label415.Left = 4.802!
        Me.Label415.Name = "Label415"
        Me.Label415.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label415.Tag = "DetachedLabel"
        Me.Label415.Text = vbCrLf & "Days"
        Me.Label415.Top = 1.792!
        Me.Label415.Width = 0.3120003!
        '
        'Label416
        '
        Me.Label416.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label416.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label416.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label416.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label416.Height = 0.1676389!
        Me.Label416.HyperLink = Nothing
        Me.Label416.Left = 5.115!
        Me.Label416.Name = "Label416"
        Me.Label416.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label416.Tag = "DetachedLabel"
        Me.Label416.Text = "Vacation Hours"
        Me.Label416.Top = 1.780694!
        Me.Label416.Width = 1.802!
        '
        'Label417
        '
        Me.Label417.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label417.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label417.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label417.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label417.Height = 0.1876668!
        Me.Label417.HyperLink = Nothing
        Me.Label417.Left = 6.448!
        Me.Label417.Name = "Label417"
        Me.Label417.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label417.Tag = "DetachedLabel"
        Me.Label417.Text = "Total"
        Me.Label417.Top = 1.948!
        Me.Label417.Width = 0.4683609!
        '
        'Label418
        '
        Me.Label418.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label418.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label418.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label418.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label418.Height = 0.3551389!
        Me.Label418.HyperLink = Nothing
        Me.Label418.Left = 4.448!
        Me.Label418.Name = "Label418"
        Me.Label418.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label418.Tag = "DetachedLabel"
        Me.Label418.Text = "Rate Type*"
        Me.Label418.Top = 1.78!
        Me.Label418.Width = 0.3540001!
        '
        'Label419
        '
        Me.Label419.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label419.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label419.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label419.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label419.Height = 0.1869999!
        Me.Label419.HyperLink = Nothing
        Me.Label419.Left = 6.917!
        Me.Label419.Name = "Label419"
        Me.Label419.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label419.Tag = "DetachedLabel"
        Me.Label419.Text = " FT"
        Me.Label419.Top = 1.948!
        Me.Label419.Width = 0.552!
        '
        'Label420
        '
        Me.Label420.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label420.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label420.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label420.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label420.Height = 0.1876668!
        Me.Label420.HyperLink = Nothing
        Me.Label420.Left = 5.115!
        Me.Label420.Name = "Label420"
        Me.Label420.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label420.Tag = "DetachedLabel"
        Me.Label420.Text = "Start"
        Me.Label420.Top = 1.948!
        Me.Label420.Width = 0.6659999!
        '
        'Label421
        '
        Me.Label421.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label421.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label421.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label421.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label421.Height = 0.1876668!
        Me.Label421.HyperLink = Nothing
        Me.Label421.Left = 5.781!
        Me.Label421.Name = "Label421"
        Me.Label421.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label421.Tag = "DetachedLabel"
        Me.Label421.Text = "Stop"
        Me.Label421.Top = 1.948!
        Me.Label421.Width = 0.6670003!
        '
        'Label430
        '
        Me.Label430.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label430.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label430.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label430.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label430.Height = 0.3544444!
        Me.Label430.HyperLink = Nothing
        Me.Label430.Left = 4.24!
        Me.Label430.Name = "Label430"
        Me.Label430.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label430.Tag = ""
        Me.Label430.Text = vbCrLf & "Var"
        Me.Label430.Top = 1.780694!
        Me.Label430.Width = 0.2080002!
        '
        'Label368
        '
        Me.Label368.Height = 0.1666667!
        Me.Label368.HyperLink = Nothing
        Me.Label368.Left = 0.04166668!
        Me.Label368.Name = "Label368"
        Me.Label368.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label368.Tag = ""
        Me.Label368.Text = "**"
        Me.Label368.Top = 1.948333!
        Me.Label368.Width = 0.1458333!
        '
        'Label322
        '
        Me.Label322.Height = 0.1666667!
        Me.Label322.HyperLink = Nothing
        Me.Label322.Left = 4.041667!
        Me.Label322.Name = "Label322"
        Me.Label322.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label322.Tag = ""
        Me.Label322.Text = "**"
        Me.Label322.Top = 1.948333!
        Me.Label322.Width = 0.1458333!
        '
        'FeeRateType
        '
        Me.FeeRateType.DataField = "FeeRateType"
        Me.FeeRateType.Height = 0.1666667!
        Me.FeeRateType.HyperLink = Nothing
        Me.FeeRateType.Left = 1.5!
        Me.FeeRateType.Name = "FeeRateType"
        Me.FeeRateType.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.FeeRateType.Tag = ""
        Me.FeeRateType.Text = "FeeRateType"
        Me.FeeRateType.Top = 1.115!
        Me.FeeRateType.Width = 0.708!
        '
        'ScheduleIDFooter
        '
        Me.ScheduleIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblPayActualEnrolled, Me.lblRateTypeCodes, Me.Line369})
        Me.ScheduleIDFooter.Height = 0.3591667!
        Me.ScheduleIDFooter.Name = "ScheduleIDFooter"
        '
        'lblPayActualEnrolled
        '
        Me.lblPayActualEnrolled.Height = 0.1666667!
        Me.lblPayActualEnrolled.HyperLink = Nothing
        Me.lblPayActualEnrolled.Left = 0.0!
        Me.lblPayActualEnrolled.Name = "lblPayActualEnrolled"
        Me.lblPayActualEnrolled.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblPayActualEnrolled.Tag = "DetachedLabel"
        Me.lblPayActualEnrolled.Text = "** Pay Actual (A), Pay Enrolled (E)"
        Me.lblPayActualEnrolled.Top = 0.167!
        Me.lblPayActualEnrolled.Width = 3.958333!
        '
        'lblRateTypeCodes
        '
        Me.lblRateTypeCodes.Height = 0.1666667!
        Me.lblRateTypeCodes.HyperLink = Nothing
        Me.lblRateTypeCodes.Left = 0.0!
        Me.lblRateTypeCodes.Name = "lblRateTypeCodes"
        Me.lblRateTypeCodes.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblRateTypeCodes.Tag = "DetachedLabel"
        Me.lblRateTypeCodes.Text = "* Rate Type Codes: Hourly (H), Daily (D), Weekly (W), Monthly (M)"
        Me.lblRateTypeCodes.Top = 0.0!
        Me.lblRateTypeCodes.Width = 3.958333!
        '
        'Line369
        '
        Me.Line369.Height = 0.0!
        Me.Line369.Left = 0.0!
        Me.Line369.LineWeight = 3.0!
        Me.Line369.Name = "Line369"
        Me.Line369.Tag = ""
        Me.Line369.Top = 0.375!
        Me.Line369.Width = 8.0!
        Me.Line369.X1 = 0.0!
        Me.Line369.X2 = 8.0!
        Me.Line369.Y1 = 0.375!
        Me.Line369.Y2 = 0.375!
        '
        'CoPayHeader
        '
        Me.CoPayHeader.Height = 0.0!
        Me.CoPayHeader.Name = "CoPayHeader"
        '
        'CoPayFooter
        '
        Me.CoPayFooter.CanShrink = True
        Me.CoPayFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.subCoPay, Me.lblCoPay})
        Me.CoPayFooter.Height = 0.4166666!
        Me.CoPayFooter.Name = "CoPayFooter"
        '
        'subCoPay
        '
        Me.subCoPay.CloseBorder = False
        Me.subCoPay.Height = 0.2076389!
        Me.subCoPay.Left = 0.0!
        Me.subCoPay.Name = "subCoPay"
        Me.subCoPay.Report = Nothing
        Me.subCoPay.ReportName = "CertificateReport_CoPay"
        Me.subCoPay.Top = 0.198!
        Me.subCoPay.Width = 7.989583!
        '
        'lblCoPay
        '
        Me.lblCoPay.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblCoPay.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblCoPay.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblCoPay.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblCoPay.Height = 0.1979167!
        Me.lblCoPay.HyperLink = Nothing
        Me.lblCoPay.Left = 0.0!
        Me.lblCoPay.Name = "lblCoPay"
        Me.lblCoPay.Style = "background-color: Silver; font-size: 9pt; font-weight: bold; text-align: center"
        Me.lblCoPay.Text = "Co-Pay"
        Me.lblCoPay.Top = -3.72529E-09!
        Me.lblCoPay.Width = 1.0!
        '
        'LogoImage
        '
        Me.LogoImage.Height = 1.125!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0.09299999!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0.0!
        Me.LogoImage.Width = 1.407!
        '
        'CertificateReport_DradaBex
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepo" &
    "rts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCertificate_Default_DradaBex]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.999999!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ProgramNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.CoPayHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.CoPayFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProgramNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" &
            "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCSZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhoneExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCertificate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAgreement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label446, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderPayeeName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMemoOverRMR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label216, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderTypeID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderPayeeNameLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAboveRMR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNonZeroCoPay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSiblingDiscount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label414, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress1, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label452, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label449, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label451, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAgreementRedeemable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAgreementNontransferrable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyFeeEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamilyFeeEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label240, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label294, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label325, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label306, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label307, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label375, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label376, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label429, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label413, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label415, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label416, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label417, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label418, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label419, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label420, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label421, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label430, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label322, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FeeRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPayActualEnrolled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRateTypeCodes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCoPay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class

Partial Public Class CertificateReport_Belvolin
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CertificateReport_Belvolin))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.lblAgreement = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSchedule = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblScheduleID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lnCertID = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblPaidByAgency = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPaidByParent = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.chkOriginal = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkAmendment = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtWeekDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox45 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line28 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.chckExempt = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chckSchoolSiteExempt = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.chckLicensedFDC = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chckLicensedCCC = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderPayeeName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ScheduleIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label130 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildDOB = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label132 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAge = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label136 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblStopDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.chckSchedVar = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chckSetSched = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label242 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFullTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPartTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FeeRateType = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line27 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox42 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrHrFullTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtaHrFullTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrHrPartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtaHrPartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrDailyFullTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtaDailyFullTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrDailyPartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtaDailyPartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrWeeklyFullTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtaWeeklyFullTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrWeeklyPartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtaWeeklyPartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrMonthlyFullTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtaMonthlyFullTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrMonthlyPartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtaMonthlyPartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ScheduleIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtNotes = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.CertificateHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAgreement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblScheduleID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPaidByAgency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPaidByParent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOriginal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAmendment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeekDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chckExempt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chckSchoolSiteExempt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chckLicensedFDC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chckLicensedCCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderPayeeName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildDOB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chckSchedVar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chckSetSched, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FeeRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrHrFullTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtaHrFullTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrHrPartTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtaHrPartTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrDailyFullTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtaDailyFullTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrDailyPartTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtaDailyPartTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrWeeklyFullTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtaWeeklyFullTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrWeeklyPartTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtaWeeklyPartTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrMonthlyFullTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtaMonthlyFullTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrMonthlyPartTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtaMonthlyPartTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'LogoImage
        '
        Me.LogoImage.Height = 0.927!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageBytes = Nothing
        Me.LogoImage.Left = 0.0!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0.0!
        Me.LogoImage.Width = 8.183001!
        '
        'lblAgreement
        '
        Me.lblAgreement.Height = 0.226!
        Me.lblAgreement.HyperLink = Nothing
        Me.lblAgreement.Left = 0.0!
        Me.lblAgreement.Name = "lblAgreement"
        Me.lblAgreement.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.lblAgreement.Tag = ""
        Me.lblAgreement.Text = "Certificate for Child Care Services"
        Me.lblAgreement.Top = 1.22!
        Me.lblAgreement.Width = 8.208!
        '
        'txtSchedule
        '
        Me.txtSchedule.DataField = "CertificateID"
        Me.txtSchedule.Height = 0.1666667!
        Me.txtSchedule.Left = 2.328!
        Me.txtSchedule.Name = "txtSchedule"
        Me.txtSchedule.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtSchedule.Tag = ""
        Me.txtSchedule.Text = "CertificateID"
        Me.txtSchedule.Top = 1.446!
        Me.txtSchedule.Visible = False
        Me.txtSchedule.Width = 1.396!
        '
        'lblScheduleID
        '
        Me.lblScheduleID.Height = 0.1875!
        Me.lblScheduleID.HyperLink = Nothing
        Me.lblScheduleID.Left = 1.453!
        Me.lblScheduleID.Name = "lblScheduleID"
        Me.lblScheduleID.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblScheduleID.Tag = ""
        Me.lblScheduleID.Text = "Certificate #:"
        Me.lblScheduleID.Top = 1.446!
        Me.lblScheduleID.Width = 0.78125!
        '
        'lnCertID
        '
        Me.lnCertID.Height = 8.392334E-05!
        Me.lnCertID.Left = 2.328!
        Me.lnCertID.LineWeight = 0.0!
        Me.lnCertID.Name = "lnCertID"
        Me.lnCertID.Tag = ""
        Me.lnCertID.Top = 1.623!
        Me.lnCertID.Width = 1.458!
        Me.lnCertID.X1 = 2.328!
        Me.lnCertID.X2 = 3.786!
        Me.lnCertID.Y1 = 1.623084!
        Me.lnCertID.Y2 = 1.623!
        '
        'lblPaidByAgency
        '
        Me.lblPaidByAgency.Height = 0.1770833!
        Me.lblPaidByAgency.HyperLink = Nothing
        Me.lblPaidByAgency.Left = 4.197917!
        Me.lblPaidByAgency.Name = "lblPaidByAgency"
        Me.lblPaidByAgency.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblPaidByAgency.Tag = ""
        Me.lblPaidByAgency.Text = "Original"
        Me.lblPaidByAgency.Top = 1.43575!
        Me.lblPaidByAgency.Width = 1.010417!
        '
        'lblPaidByParent
        '
        Me.lblPaidByParent.Height = 0.1770833!
        Me.lblPaidByParent.HyperLink = Nothing
        Me.lblPaidByParent.Left = 5.656002!
        Me.lblPaidByParent.Name = "lblPaidByParent"
        Me.lblPaidByParent.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblPaidByParent.Tag = ""
        Me.lblPaidByParent.Text = "Amendment"
        Me.lblPaidByParent.Top = 1.436!
        Me.lblPaidByParent.Width = 0.96875!
        '
        'chkOriginal
        '
        Me.chkOriginal.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkOriginal.Height = 0.167!
        Me.chkOriginal.Left = 3.917!
        Me.chkOriginal.Name = "chkOriginal"
        Me.chkOriginal.Style = ""
        Me.chkOriginal.Text = ""
        Me.chkOriginal.Top = 1.446!
        Me.chkOriginal.Width = 0.2810001!
        '
        'chkAmendment
        '
        Me.chkAmendment.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAmendment.Height = 0.167!
        Me.chkAmendment.Left = 5.375001!
        Me.chkAmendment.Name = "chkAmendment"
        Me.chkAmendment.Style = ""
        Me.chkAmendment.Text = ""
        Me.chkAmendment.Top = 1.446!
        Me.chkAmendment.Width = 0.2810001!
        '
        'Label2
        '
        Me.Label2.Height = 0.2080001!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: center; ddo-char-set" &
    ": 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "This certificate is valid from                       through                    unless notified otherwise"
        Me.Label2.Top = 1.685!
        Me.Label2.Width = 7.391!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StartDate"
        Me.txtStartDate.Height = 0.177!
        Me.txtStartDate.Left = 2.76!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.OutputFormat = "M/d/yyyy"
        Me.txtStartDate.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StartDate"
        Me.txtStartDate.Top = 1.716!
        Me.txtStartDate.Width = 0.7810001!
        '
        'txtStopDate
        '
        Me.txtStopDate.DataField = "StopDate"
        Me.txtStopDate.Height = 0.156!
        Me.txtStopDate.Left = 4.198!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.OutputFormat = "M/d/yyyy"
        Me.txtStopDate.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.txtStopDate.Tag = ""
        Me.txtStopDate.Text = "StopDate"
        Me.txtStopDate.Top = 1.716!
        Me.txtStopDate.Width = 0.75!
        '
        'Label51
        '
        Me.Label51.DataField = "AgencyName"
        Me.Label51.Height = 0.251!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 0.0!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: center; ddo-char-set" &
    ": 1"
        Me.Label51.Tag = ""
        Me.Label51.Text = "Agency Name"
        Me.Label51.Top = 0.969!
        Me.Label51.Width = 8.208!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtWeekDay, Me.txtRegStartDate, Me.txtVacStartDate, Me.TextBox45, Me.Shape3, Me.Line28})
        Me.Detail.Height = 0.1773332!
        Me.Detail.Name = "Detail"
        '
        'txtWeekDay
        '
        Me.txtWeekDay.DataField = "DayOfWeek"
        Me.txtWeekDay.Height = 0.1663332!
        Me.txtWeekDay.Left = 0.006999999!
        Me.txtWeekDay.Name = "txtWeekDay"
        Me.txtWeekDay.OutputFormat = "M/d/yyyy"
        Me.txtWeekDay.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.txtWeekDay.Tag = ""
        Me.txtWeekDay.Text = "DayOfWeek"
        Me.txtWeekDay.Top = 0.0!
        Me.txtWeekDay.Width = 0.432!
        '
        'txtRegStartDate
        '
        Me.txtRegStartDate.DataField = "VacTime"
        Me.txtRegStartDate.Height = 0.1663332!
        Me.txtRegStartDate.Left = 0.443!
        Me.txtRegStartDate.Name = "txtRegStartDate"
        Me.txtRegStartDate.OutputFormat = ""
        Me.txtRegStartDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtRegStartDate.Tag = ""
        Me.txtRegStartDate.Text = "VacStart"
        Me.txtRegStartDate.Top = 0.0!
        Me.txtRegStartDate.Width = 3.526!
        '
        'txtVacStartDate
        '
        Me.txtVacStartDate.DataField = "RegTime"
        Me.txtVacStartDate.Height = 0.1663332!
        Me.txtVacStartDate.Left = 4.645!
        Me.txtVacStartDate.Name = "txtVacStartDate"
        Me.txtVacStartDate.OutputFormat = ""
        Me.txtVacStartDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtVacStartDate.Tag = ""
        Me.txtVacStartDate.Text = "RegStart"
        Me.txtVacStartDate.Top = 0.011!
        Me.txtVacStartDate.Width = 3.052!
        '
        'TextBox45
        '
        Me.TextBox45.DataField = "DayOfWeek"
        Me.TextBox45.Height = 0.1663332!
        Me.TextBox45.Left = 4.193!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.OutputFormat = "M/d/yyyy"
        Me.TextBox45.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.TextBox45.Tag = ""
        Me.TextBox45.Text = "DayOfWeek"
        Me.TextBox45.Top = 0.0!
        Me.TextBox45.Width = 0.4320001!
        '
        'Shape3
        '
        Me.Shape3.Height = 0.177!
        Me.Shape3.Left = 0.005999997!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, System.Nullable(Of Single)), Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 0.0!
        Me.Shape3.Width = 8.005001!
        '
        'Line28
        '
        Me.Line28.Height = 0.1729999!
        Me.Line28.Left = 4.129!
        Me.Line28.LineWeight = 1.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Top = 0.0!
        Me.Line28.Width = 0.0!
        Me.Line28.X1 = 4.129!
        Me.Line28.X2 = 4.129!
        Me.Line28.Y1 = 0.1729999!
        Me.Line28.Y2 = 0.0!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label3, Me.Label4, Me.chckExempt, Me.chckSchoolSiteExempt, Me.Label5, Me.Label6, Me.chckLicensedFDC, Me.chckLicensedCCC, Me.TextBox1, Me.Label7, Me.TextBox2, Me.Label8, Me.Label9, Me.TextBox3, Me.Label10, Me.txtProviderPayeeName, Me.txtProviderAddress, Me.TextBox14})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0.8648333!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'Label3
        '
        Me.Label3.Height = 0.1770833!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 4.353998!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Exempt"
        Me.Label3.Top = 0.04299989!
        Me.Label3.Width = 1.010417!
        '
        'Label4
        '
        Me.Label4.Height = 0.1770833!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 6.74!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "School Site Exempt"
        Me.Label4.Top = 0.05300003!
        Me.Label4.Width = 1.270998!
        '
        'chckExempt
        '
        Me.chckExempt.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chckExempt.Height = 0.167!
        Me.chckExempt.Left = 4.073082!
        Me.chckExempt.Name = "chckExempt"
        Me.chckExempt.Style = ""
        Me.chckExempt.Text = ""
        Me.chckExempt.Top = 0.05324987!
        Me.chckExempt.Width = 0.2810001!
        '
        'chckSchoolSiteExempt
        '
        Me.chckSchoolSiteExempt.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chckSchoolSiteExempt.Height = 0.167!
        Me.chckSchoolSiteExempt.Left = 6.458999!
        Me.chckSchoolSiteExempt.Name = "chckSchoolSiteExempt"
        Me.chckSchoolSiteExempt.Style = ""
        Me.chckSchoolSiteExempt.Text = ""
        Me.chckSchoolSiteExempt.Top = 0.06299989!
        Me.chckSchoolSiteExempt.Width = 0.2810001!
        '
        'Label5
        '
        Me.Label5.Height = 0.1770833!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.353914!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Licensed FDC"
        Me.Label5.Top = 0.2297499!
        Me.Label5.Width = 1.010417!
        '
        'Label6
        '
        Me.Label6.Height = 0.1770833!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 6.739917!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Licensed CCC"
        Me.Label6.Top = 0.23975!
        Me.Label6.Width = 1.062998!
        '
        'chckLicensedFDC
        '
        Me.chckLicensedFDC.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chckLicensedFDC.Height = 0.167!
        Me.chckLicensedFDC.Left = 4.072998!
        Me.chckLicensedFDC.Name = "chckLicensedFDC"
        Me.chckLicensedFDC.Style = ""
        Me.chckLicensedFDC.Text = ""
        Me.chckLicensedFDC.Top = 0.2399999!
        Me.chckLicensedFDC.Width = 0.2810001!
        '
        'chckLicensedCCC
        '
        Me.chckLicensedCCC.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chckLicensedCCC.Height = 0.167!
        Me.chckLicensedCCC.Left = 6.458914!
        Me.chckLicensedCCC.Name = "chckLicensedCCC"
        Me.chckLicensedCCC.Style = ""
        Me.chckLicensedCCC.Text = ""
        Me.chckLicensedCCC.Top = 0.2497499!
        Me.chckLicensedCCC.Width = 0.2810001!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "LicenseNo"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 4.947998!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = Nothing
        Me.TextBox1.Top = 0.4589999!
        Me.TextBox1.Width = 1.328!
        '
        'Label7
        '
        Me.Label7.Height = 0.1875!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 4.072998!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = "License #:"
        Me.Label7.Top = 0.4589999!
        Me.Label7.Width = 0.78125!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "ProviderAPID"
        Me.TextBox2.Height = 0.187!
        Me.TextBox2.Left = 7.052998!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "PvID"
        Me.TextBox2.Top = 0.4379999!
        Me.TextBox2.Width = 0.7500005!
        '
        'Label8
        '
        Me.Label8.Height = 0.1875!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 6.458999!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Vendor #:"
        Me.Label8.Top = 0.4379999!
        Me.Label8.Width = 0.5939999!
        '
        'Label9
        '
        Me.Label9.Height = 0.1875!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 4.077998!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Provider Phone:"
        Me.Label9.Top = 0.6789999!
        Me.Label9.Width = 1.021!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "ProviderPhoneFormatted"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 5.118998!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "Provider Phone"
        Me.TextBox3.Top = 0.6789999!
        Me.TextBox3.Width = 1.328!
        '
        'Label10
        '
        Me.Label10.Height = 0.2499999!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.015!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 11.25pt; font-weight: bold; text-align: left; text-decora" &
    "tion: underline; ddo-char-set: 0"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Provider Information"
        Me.Label10.Top = 0.0!
        Me.Label10.Width = 1.651!
        '
        'txtProviderPayeeName
        '
        Me.txtProviderPayeeName.DataField = "ProviderPayeeName"
        Me.txtProviderPayeeName.Height = 0.15625!
        Me.txtProviderPayeeName.Left = 0.739!
        Me.txtProviderPayeeName.Name = "txtProviderPayeeName"
        Me.txtProviderPayeeName.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtProviderPayeeName.Tag = "Source=ParentName"
        Me.txtProviderPayeeName.Text = "ProviderPayeeName"
        Me.txtProviderPayeeName.Top = 0.24!
        Me.txtProviderPayeeName.Width = 2.52!
        '
        'txtProviderAddress
        '
        Me.txtProviderAddress.DataField = "ProviderAddress"
        Me.txtProviderAddress.Height = 0.15625!
        Me.txtProviderAddress.Left = 0.739!
        Me.txtProviderAddress.Name = "txtProviderAddress"
        Me.txtProviderAddress.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtProviderAddress.Tag = ""
        Me.txtProviderAddress.Text = "ProviderAddress"
        Me.txtProviderAddress.Top = 0.396!
        Me.txtProviderAddress.Width = 2.52!
        '
        'TextBox14
        '
        Me.TextBox14.DataField = "ProviderCityStateZip"
        Me.TextBox14.Height = 0.15625!
        Me.TextBox14.Left = 0.739!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "ProviderCityStateZip"
        Me.TextBox14.Top = 0.5520002!
        Me.TextBox14.Width = 2.52!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox9, Me.Label22, Me.txtSpecialist, Me.Label23, Me.TextBox11, Me.Label24, Me.Label1, Me.TextBox12, Me.TextBox13, Me.Label27, Me.Line1, Me.Label28, Me.Line4, Me.TextBox10, Me.Line2, Me.Label25, Me.Line3})
        Me.ProviderIDFooter.Height = 2.073584!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'TextBox9
        '
        Me.TextBox9.Height = 1.382!
        Me.TextBox9.Left = 0.011!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "color: Black; font-size: 7.8pt; font-weight: normal; text-align: left; white-spac" &
    "e: inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = resources.GetString("TextBox9.Text")
        Me.TextBox9.Top = 0.0!
        Me.TextBox9.Width = 8.015!
        '
        'TextBox10
        '
        Me.TextBox10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Height = 0.354!
        Me.TextBox10.Left = 4.099!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = Nothing
        Me.TextBox10.Top = 1.646!
        Me.TextBox10.Width = 3.918!
        '
        'Label22
        '
        Me.Label22.Height = 0.188!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.0!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label22.Tag = ""
        Me.Label22.Text = "If you have any questions please contact:"
        Me.Label22.Top = 1.458!
        Me.Label22.Width = 2.536!
        '
        'txtSpecialist
        '
        Me.txtSpecialist.DataField = "SpecialistName"
        Me.txtSpecialist.Height = 0.187!
        Me.txtSpecialist.Left = 2.536!
        Me.txtSpecialist.Name = "txtSpecialist"
        Me.txtSpecialist.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtSpecialist.Tag = ""
        Me.txtSpecialist.Text = "SpecialistName"
        Me.txtSpecialist.Top = 1.458!
        Me.txtSpecialist.Width = 1.683!
        '
        'Label23
        '
        Me.Label23.Height = 0.1875!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 4.219!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Phone:"
        Me.Label23.Top = 1.458!
        Me.Label23.Width = 0.4639999!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "SpecialistsPhoneFormatted"
        Me.TextBox11.Height = 0.1870001!
        Me.TextBox11.Left = 4.682999!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "SpecialistPhone"
        Me.TextBox11.Top = 1.458!
        Me.TextBox11.Width = 0.9680012!
        '
        'Label24
        '
        Me.Label24.Height = 0.1875!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 4.12!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label24.Tag = ""
        Me.Label24.Text = "Supervisor Approval:"
        Me.Label24.Top = 1.711!
        Me.Label24.Width = 1.401!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 5.521!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 1.881!
        Me.Line2.Width = 1.626!
        Me.Line2.X1 = 5.521!
        Me.Line2.X2 = 7.147!
        Me.Line2.Y1 = 1.881!
        Me.Line2.Y2 = 1.881!
        '
        'Label25
        '
        Me.Label25.Height = 0.1875!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 7.147!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Date:"
        Me.Label25.Top = 1.711!
        Me.Label25.Width = 0.35425!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 7.501001!
        Me.Line3.LineWeight = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 1.888!
        Me.Line3.Width = 0.448!
        Me.Line3.X1 = 7.501001!
        Me.Line3.X2 = 7.949001!
        Me.Line3.Y1 = 1.888!
        Me.Line3.Y2 = 1.888!
        '
        'Label1
        '
        Me.Label1.Height = 0.1875!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 5.62!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Email:"
        Me.Label1.Top = 1.458!
        Me.Label1.Width = 0.4639999!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "SpecialistEmail"
        Me.TextBox12.Height = 0.1870001!
        Me.TextBox12.Left = 6.084!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "SpecialistEmail"
        Me.TextBox12.Top = 1.458!
        Me.TextBox12.Width = 1.926001!
        '
        'TextBox13
        '
        Me.TextBox13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Height = 0.354!
        Me.TextBox13.Left = 0.011!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = Nothing
        Me.TextBox13.Top = 1.646!
        Me.TextBox13.Width = 3.974!
        '
        'Label27
        '
        Me.Label27.Height = 0.1875!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.02200001!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Provider Signature:"
        Me.Label27.Top = 1.711!
        Me.Label27.Width = 1.37!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 1.201!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 1.881!
        Me.Line1.Width = 1.915!
        Me.Line1.X1 = 1.201!
        Me.Line1.X2 = 3.116!
        Me.Line1.Y1 = 1.881!
        Me.Line1.Y2 = 1.881!
        '
        'Label28
        '
        Me.Label28.Height = 0.1875!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 3.126!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Date:"
        Me.Label28.Top = 1.711!
        Me.Label28.Width = 0.35425!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 3.511!
        Me.Line4.LineWeight = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 1.888!
        Me.Line4.Width = 0.448!
        Me.Line4.X1 = 3.511!
        Me.Line4.X2 = 3.959!
        Me.Line4.Y1 = 1.888!
        Me.Line4.Y2 = 1.888!
        '
        'ScheduleIDHeader
        '
        Me.ScheduleIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label29, Me.Label30, Me.Label11, Me.txtChildName, Me.Label130, Me.txtChildDOB, Me.Label132, Me.txtAge, Me.Label12, Me.Label32, Me.txtParentName, Me.Label13, Me.TextBox4, Me.TextBox5, Me.Label14, Me.TextBox6, Me.Label15, Me.Label136, Me.TextBox7, Me.TextBox8, Me.lblStopDate, Me.Label16, Me.Label17, Me.Label18, Me.chckSchedVar, Me.chckSetSched, Me.Label19, Me.Label20})
        Me.ScheduleIDHeader.DataField = "ScheduleID"
        Me.ScheduleIDHeader.Height = 1.521417!
        Me.ScheduleIDHeader.Name = "ScheduleIDHeader"
        '
        'Label29
        '
        Me.Label29.Height = 0.1770833!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 0.052!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Non School Days"
        Me.Label29.Top = 1.344!
        Me.Label29.Width = 1.010417!
        '
        'Label30
        '
        Me.Label30.Height = 0.1770833!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 4.198!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label30.Tag = ""
        Me.Label30.Text = "School Days"
        Me.Label30.Top = 1.344!
        Me.Label30.Width = 0.9274163!
        '
        'Label11
        '
        Me.Label11.Height = 0.2499999!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.015!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 11.25pt; font-weight: bold; text-align: left; text-decora" &
    "tion: underline; ddo-char-set: 0"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Family Information"
        Me.Label11.Top = 0.0!
        Me.Label11.Width = 1.651!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.188!
        Me.txtChildName.Left = 0.509!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.615!
        Me.txtChildName.Width = 2.666667!
        '
        'Label130
        '
        Me.Label130.Height = 0.1880833!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 4.478!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label130.Tag = ""
        Me.Label130.Text = "Birth Date:"
        Me.Label130.Top = 0.615!
        Me.Label130.Width = 0.7080002!
        '
        'txtChildDOB
        '
        Me.txtChildDOB.DataField = "BirthDate"
        Me.txtChildDOB.Height = 0.188!
        Me.txtChildDOB.Left = 5.1865!
        Me.txtChildDOB.Name = "txtChildDOB"
        Me.txtChildDOB.OutputFormat = "M/d/yyyy"
        Me.txtChildDOB.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtChildDOB.Tag = ""
        Me.txtChildDOB.Text = "BirthDate"
        Me.txtChildDOB.Top = 0.615!
        Me.txtChildDOB.Width = 0.8229165!
        '
        'Label132
        '
        Me.Label132.Height = 0.1876667!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 6.494!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label132.Tag = ""
        Me.Label132.Text = "Age:"
        Me.Label132.Top = 0.615!
        Me.Label132.Width = 0.317917!
        '
        'txtAge
        '
        Me.txtAge.DataField = "ChildAge"
        Me.txtAge.Height = 0.188!
        Me.txtAge.Left = 6.811917!
        Me.txtAge.Name = "txtAge"
        Me.txtAge.OutputFormat = "#,##0.00"
        Me.txtAge.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtAge.Tag = ""
        Me.txtAge.Text = "ChildAge"
        Me.txtAge.Top = 0.6146665!
        Me.txtAge.Width = 0.90625!
        '
        'Label12
        '
        Me.Label12.Height = 0.188!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.051!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: 0" &
    ""
        Me.Label12.Tag = ""
        Me.Label12.Text = "Child:"
        Me.Label12.Top = 0.615!
        Me.Label12.Width = 0.4579999!
        '
        'Label32
        '
        Me.Label32.Height = 0.1770833!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.051!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label32.Tag = ""
        Me.Label32.Text = "Parent:"
        Me.Label32.Top = 0.25!
        Me.Label32.Width = 0.5310001!
        '
        'txtParentName
        '
        Me.txtParentName.DataField = "ParentName"
        Me.txtParentName.Height = 0.177!
        Me.txtParentName.Left = 0.598!
        Me.txtParentName.Name = "txtParentName"
        Me.txtParentName.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtParentName.Tag = "Source=ParentName"
        Me.txtParentName.Text = "ParentName"
        Me.txtParentName.Top = 0.25!
        Me.txtParentName.Width = 4.708333!
        '
        'Label13
        '
        Me.Label13.Height = 0.1770833!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.051!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Parent/Guardian Phone:"
        Me.Label13.Top = 0.438!
        Me.Label13.Width = 1.437!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "ParentPhoneFormatted"
        Me.TextBox4.Height = 0.188!
        Me.TextBox4.Left = 1.488!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "FamilyPhone"
        Me.TextBox4.Top = 0.427!
        Me.TextBox4.Width = 2.666667!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "SchoolName"
        Me.TextBox5.Height = 0.188!
        Me.TextBox5.Left = 0.8430001!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "SchoolName"
        Me.TextBox5.Top = 0.803!
        Me.TextBox5.Width = 2.334!
        '
        'Label14
        '
        Me.Label14.Height = 0.188!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.052!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label14.Tag = ""
        Me.Label14.Text = "School:"
        Me.Label14.Top = 0.803!
        Me.Label14.Width = 0.6870002!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "SchoolTrackName"
        Me.TextBox6.Height = 0.188!
        Me.TextBox6.Left = 5.269!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "SchoolTrack"
        Me.TextBox6.Top = 0.803!
        Me.TextBox6.Width = 2.334!
        '
        'Label15
        '
        Me.Label15.Height = 0.188!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 4.477999!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label15.Tag = ""
        Me.Label15.Text = "Track:"
        Me.Label15.Top = 0.803!
        Me.Label15.Width = 0.6870002!
        '
        'Label136
        '
        Me.Label136.Height = 0.1666667!
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = 0.051!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label136.Tag = ""
        Me.Label136.Text = "Schedule:"
        Me.Label136.Top = 1.065!
        Me.Label136.Width = 0.775!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "StartDate"
        Me.TextBox7.Height = 0.1663332!
        Me.TextBox7.Left = 0.8900001!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = "M/d/yyyy"
        Me.TextBox7.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "StartDate"
        Me.TextBox7.Top = 1.065!
        Me.TextBox7.Width = 0.801!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "StopDate"
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 2.197!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = "M/d/yyyy"
        Me.TextBox8.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "StopDate"
        Me.TextBox8.Top = 1.065!
        Me.TextBox8.Width = 0.8900001!
        '
        'lblStopDate
        '
        Me.lblStopDate.Height = 0.1666667!
        Me.lblStopDate.HyperLink = Nothing
        Me.lblStopDate.Left = 4.84275!
        Me.lblStopDate.Name = "lblStopDate"
        Me.lblStopDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.lblStopDate.Tag = ""
        Me.lblStopDate.Text = "Ending:                                                                                           "
        Me.lblStopDate.Top = 1.46125!
        Me.lblStopDate.Width = 0.0!
        '
        'Label16
        '
        Me.Label16.Height = 0.177!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 1.692!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label16.Tag = ""
        Me.Label16.Text = "through"
        Me.Label16.Top = 1.065!
        Me.Label16.Width = 0.5050002!
        '
        'Label17
        '
        Me.Label17.Height = 0.1770833!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 4.41!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Schedule Varies"
        Me.Label17.Top = 1.065!
        Me.Label17.Width = 1.010417!
        '
        'Label18
        '
        Me.Label18.Height = 0.1770833!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 5.810085!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label18.Tag = ""
        Me.Label18.Text = "Set Schedule"
        Me.Label18.Top = 1.07525!
        Me.Label18.Width = 0.8549973!
        '
        'chckSchedVar
        '
        Me.chckSchedVar.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chckSchedVar.Height = 0.167!
        Me.chckSchedVar.Left = 4.129083!
        Me.chckSchedVar.Name = "chckSchedVar"
        Me.chckSchedVar.Style = ""
        Me.chckSchedVar.Text = ""
        Me.chckSchedVar.Top = 1.07525!
        Me.chckSchedVar.Width = 0.2810001!
        '
        'chckSetSched
        '
        Me.chckSetSched.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chckSetSched.Height = 0.167!
        Me.chckSetSched.Left = 5.529083!
        Me.chckSetSched.Name = "chckSetSched"
        Me.chckSetSched.Style = ""
        Me.chckSetSched.Text = ""
        Me.chckSetSched.Top = 1.08525!
        Me.chckSetSched.Width = 0.2810001!
        '
        'Label19
        '
        Me.Label19.Height = 0.1770833!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 6.858!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label19.Tag = ""
        Me.Label19.Text = "Max Hours:"
        Me.Label19.Top = 1.075!
        Me.Label19.Width = 0.7294985!
        '
        'Label20
        '
        Me.Label20.DataField = "TotalHours"
        Me.Label20.Height = 0.1770833!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 7.571!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Total"
        Me.Label20.Top = 1.075!
        Me.Label20.Width = 0.4649995!
        '
        'Shape2
        '
        Me.Shape2.Height = 1.052!
        Me.Shape2.Left = 0.01000001!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, System.Nullable(Of Single)), Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Top = 0.37!
        Me.Shape2.Width = 8.001!
        '
        'Label31
        '
        Me.Label31.Height = 0.1346666!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.0260001!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "1"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Other Requested Fees:"
        Me.Label31.Top = 1.266!
        Me.Label31.Width = 1.443!
        '
        'Label33
        '
        Me.Label33.DataField = "OtherRates"
        Me.Label33.Height = 0.1346666!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 1.469!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label33.Tag = ""
        Me.Label33.Text = "Other Rates"
        Me.Label33.Top = 1.266!
        Me.Label33.Width = 5.463!
        '
        'Label40
        '
        Me.Label40.Height = 0.1656665!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 1.88!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set:" &
    " 1"
        Me.Label40.Tag = ""
        Me.Label40.Text = "Approved"
        Me.Label40.Top = 1.07!
        Me.Label40.Width = 0.5730004!
        '
        'Label39
        '
        Me.Label39.Height = 0.1656667!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 1.88!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set:" &
    " 1"
        Me.Label39.Tag = ""
        Me.Label39.Text = "Requested"
        Me.Label39.Top = 0.882!
        Me.Label39.Width = 0.6140001!
        '
        'Label242
        '
        Me.Label242.Height = 0.1666667!
        Me.Label242.HyperLink = Nothing
        Me.Label242.Left = 0.0!
        Me.Label242.Name = "Label242"
        Me.Label242.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label242.Tag = ""
        Me.Label242.Text = "Notes:"
        Me.Label242.Top = 0.0!
        Me.Label242.Width = 0.4583333!
        '
        'txtFullTimeFee
        '
        Me.txtFullTimeFee.DataField = "FullTimeFee"
        Me.txtFullTimeFee.Height = 0.1666667!
        Me.txtFullTimeFee.Left = 2.676!
        Me.txtFullTimeFee.Name = "txtFullTimeFee"
        Me.txtFullTimeFee.OutputFormat = "$#,##0.00"
        Me.txtFullTimeFee.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtFullTimeFee.Tag = ""
        Me.txtFullTimeFee.Text = "FullTimeFee"
        Me.txtFullTimeFee.Top = 0.2033328!
        Me.txtFullTimeFee.Visible = False
        Me.txtFullTimeFee.Width = 0.5!
        '
        'txtPartTimeFee
        '
        Me.txtPartTimeFee.DataField = "PartTimeFee"
        Me.txtPartTimeFee.Height = 0.1666667!
        Me.txtPartTimeFee.Left = 3.885!
        Me.txtPartTimeFee.Name = "txtPartTimeFee"
        Me.txtPartTimeFee.OutputFormat = "$#,##0.00"
        Me.txtPartTimeFee.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtPartTimeFee.Tag = ""
        Me.txtPartTimeFee.Text = "PartTimeFee"
        Me.txtPartTimeFee.Top = 0.2033328!
        Me.txtPartTimeFee.Visible = False
        Me.txtPartTimeFee.Width = 0.5!
        '
        'FeeRateType
        '
        Me.FeeRateType.DataField = "RateDescription"
        Me.FeeRateType.Height = 0.5090001!
        Me.FeeRateType.HyperLink = Nothing
        Me.FeeRateType.Left = 0.0360001!
        Me.FeeRateType.Name = "FeeRateType"
        Me.FeeRateType.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.FeeRateType.Tag = ""
        Me.FeeRateType.Text = "FeeRateType"
        Me.FeeRateType.Top = 0.684!
        Me.FeeRateType.Width = 0.7239999!
        '
        'Label21
        '
        Me.Label21.Height = 0.1666667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.01000001!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label21.Tag = ""
        Me.Label21.Text = "Rate Information:"
        Me.Label21.Top = 0.203!
        Me.Label21.Width = 1.203!
        '
        'Label34
        '
        Me.Label34.Height = 0.1346666!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.015!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "1"
        Me.Label34.Tag = ""
        Me.Label34.Text = "Rate Type"
        Me.Label34.Top = 0.511!
        Me.Label34.Width = 0.724!
        '
        'Line13
        '
        Me.Line13.Height = 0.0!
        Me.Line13.Left = 0.036!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 0.646!
        Me.Line13.Width = 0.7649999!
        Me.Line13.X1 = 0.036!
        Me.Line13.X2 = 0.8009999!
        Me.Line13.Y1 = 0.646!
        Me.Line13.Y2 = 0.646!
        '
        'Label36
        '
        Me.Label36.Height = 0.1346666!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 1.011!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "1"
        Me.Label36.Tag = ""
        Me.Label36.Text = "Effective Date"
        Me.Label36.Top = 0.684!
        Me.Label36.Width = 0.8690001!
        '
        'Line14
        '
        Me.Line14.Height = 0.0!
        Me.Line14.Left = 1.011!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 0.8190001!
        Me.Line14.Width = 0.869!
        Me.Line14.X1 = 1.011!
        Me.Line14.X2 = 1.88!
        Me.Line14.Y1 = 0.8190001!
        Me.Line14.Y2 = 0.8190001!
        '
        'Label37
        '
        Me.Label37.Height = 0.1730002!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 1.011!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "1"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Age Group &"
        Me.Label37.Top = 0.5109998!
        Me.Label37.Width = 0.8690002!
        '
        'Label38
        '
        Me.Label38.Height = 0.1346666!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 2.416!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set:" &
    " 1"
        Me.Label38.Tag = ""
        Me.Label38.Text = "FULL TIME RATES"
        Me.Label38.Top = 0.438!
        Me.Label38.Width = 2.833!
        '
        'Line15
        '
        Me.Line15.Height = 0.0!
        Me.Line15.Left = 2.416!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 0.573!
        Me.Line15.Width = 2.833!
        Me.Line15.X1 = 2.416!
        Me.Line15.X2 = 5.249!
        Me.Line15.Y1 = 0.573!
        Me.Line15.Y2 = 0.573!
        '
        'Line18
        '
        Me.Line18.Height = 0.387!
        Me.Line18.Left = 1.87!
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 0.8489999!
        Me.Line18.Width = 0.0!
        Me.Line18.X1 = 1.87!
        Me.Line18.X2 = 1.87!
        Me.Line18.Y1 = 1.236!
        Me.Line18.Y2 = 0.8489999!
        '
        'Label35
        '
        Me.Label35.Height = 0.1346666!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 2.416!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set:" &
    " 1"
        Me.Label35.Tag = ""
        Me.Label35.Text = "Hourly"
        Me.Label35.Top = 0.6839999!
        Me.Label35.Width = 0.673!
        '
        'Line19
        '
        Me.Line19.Height = 6.556511E-07!
        Me.Line19.Left = 2.416!
        Me.Line19.LineWeight = 1.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 0.8190001!
        Me.Line19.Width = 0.6730001!
        Me.Line19.X1 = 2.416!
        Me.Line19.X2 = 3.089!
        Me.Line19.Y1 = 0.8190008!
        Me.Line19.Y2 = 0.8190001!
        '
        'Label41
        '
        Me.Label41.Height = 0.1346666!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 3.141!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set:" &
    " 1"
        Me.Label41.Tag = ""
        Me.Label41.Text = "Daily"
        Me.Label41.Top = 0.684!
        Me.Label41.Width = 0.673!
        '
        'Line20
        '
        Me.Line20.Height = 0.0!
        Me.Line20.Left = 3.151!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 0.8190001!
        Me.Line20.Width = 0.6719999!
        Me.Line20.X1 = 3.151!
        Me.Line20.X2 = 3.823!
        Me.Line20.Y1 = 0.8190001!
        Me.Line20.Y2 = 0.8190001!
        '
        'Label42
        '
        Me.Label42.Height = 0.1346666!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 3.868!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set:" &
    " 1"
        Me.Label42.Tag = ""
        Me.Label42.Text = "Weekly"
        Me.Label42.Top = 0.684!
        Me.Label42.Width = 0.673!
        '
        'Line21
        '
        Me.Line21.Height = 0.0!
        Me.Line21.Left = 3.868!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 0.8190001!
        Me.Line21.Width = 0.6729999!
        Me.Line21.X1 = 3.868!
        Me.Line21.X2 = 4.541!
        Me.Line21.Y1 = 0.8190001!
        Me.Line21.Y2 = 0.8190001!
        '
        'Label43
        '
        Me.Label43.Height = 0.1346666!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 4.576!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set:" &
    " 1"
        Me.Label43.Tag = ""
        Me.Label43.Text = "Monthly"
        Me.Label43.Top = 0.684!
        Me.Label43.Width = 0.673!
        '
        'Line22
        '
        Me.Line22.Height = 1.192093E-07!
        Me.Line22.Left = 4.576!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 0.819!
        Me.Line22.Width = 0.6729999!
        Me.Line22.X1 = 4.576!
        Me.Line22.X2 = 5.249!
        Me.Line22.Y1 = 0.8190001!
        Me.Line22.Y2 = 0.819!
        '
        'Label44
        '
        Me.Label44.Height = 0.1346666!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 5.322!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set:" &
    " 1"
        Me.Label44.Tag = ""
        Me.Label44.Text = "Hourly"
        Me.Label44.Top = 0.684!
        Me.Label44.Width = 0.5689998!
        '
        'Line23
        '
        Me.Line23.Height = 0.0!
        Me.Line23.Left = 5.334!
        Me.Line23.LineWeight = 1.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 0.8190001!
        Me.Line23.Width = 0.539!
        Me.Line23.X1 = 5.334!
        Me.Line23.X2 = 5.873!
        Me.Line23.Y1 = 0.8190001!
        Me.Line23.Y2 = 0.8190001!
        '
        'Label45
        '
        Me.Label45.Height = 0.1346666!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 5.928!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set:" &
    " 1"
        Me.Label45.Tag = ""
        Me.Label45.Text = "Daily"
        Me.Label45.Top = 0.684!
        Me.Label45.Width = 0.673!
        '
        'Line24
        '
        Me.Line24.Height = 0.0!
        Me.Line24.Left = 5.928!
        Me.Line24.LineWeight = 1.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 0.8190001!
        Me.Line24.Width = 0.6729999!
        Me.Line24.X1 = 5.928!
        Me.Line24.X2 = 6.601!
        Me.Line24.Y1 = 0.8190001!
        Me.Line24.Y2 = 0.8190001!
        '
        'Label46
        '
        Me.Label46.Height = 0.1346666!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 6.655001!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set:" &
    " 1"
        Me.Label46.Tag = ""
        Me.Label46.Text = "Weekly"
        Me.Label46.Top = 0.684!
        Me.Label46.Width = 0.673!
        '
        'Line25
        '
        Me.Line25.Height = 1.132488E-06!
        Me.Line25.Left = 6.655001!
        Me.Line25.LineWeight = 1.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Top = 0.818999!
        Me.Line25.Width = 0.672998!
        Me.Line25.X1 = 6.655001!
        Me.Line25.X2 = 7.327999!
        Me.Line25.Y1 = 0.8190001!
        Me.Line25.Y2 = 0.818999!
        '
        'Label47
        '
        Me.Label47.Height = 0.1346666!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 7.4!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set:" &
    " 1"
        Me.Label47.Tag = ""
        Me.Label47.Text = "Monthly"
        Me.Label47.Top = 0.684!
        Me.Label47.Width = 0.5750004!
        '
        'Line26
        '
        Me.Line26.Height = 1.132488E-06!
        Me.Line26.Left = 7.4!
        Me.Line26.LineWeight = 1.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Top = 0.818999!
        Me.Line26.Width = 0.6109996!
        Me.Line26.X1 = 7.4!
        Me.Line26.X2 = 8.011!
        Me.Line26.Y1 = 0.818999!
        Me.Line26.Y2 = 0.8190001!
        '
        'Label48
        '
        Me.Label48.Height = 0.1346666!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 5.322!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set:" &
    " 1"
        Me.Label48.Tag = ""
        Me.Label48.Text = "PART TIME RATES"
        Me.Label48.Top = 0.438!
        Me.Label48.Width = 2.637!
        '
        'Line27
        '
        Me.Line27.Height = 0.0!
        Me.Line27.Left = 5.322!
        Me.Line27.LineWeight = 1.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Top = 0.573!
        Me.Line27.Width = 2.689001!
        Me.Line27.X1 = 5.322!
        Me.Line27.X2 = 8.011001!
        Me.Line27.Y1 = 0.573!
        Me.Line27.Y2 = 0.573!
        '
        'Label50
        '
        Me.Label50.DataField = "AgeGroup"
        Me.Label50.Height = 0.2580001!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 1.011!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label50.Tag = ""
        Me.Label50.Text = "Age Group"
        Me.Label50.Top = 0.849!
        Me.Label50.Width = 0.8590001!
        '
        'TextBox42
        '
        Me.TextBox42.DataField = "EffectiveDate"
        Me.TextBox42.Height = 0.125!
        Me.TextBox42.Left = 1.011!
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.OutputFormat = "M/d/yyyy"
        Me.TextBox42.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.TextBox42.Tag = ""
        Me.TextBox42.Text = "EffectiveDate"
        Me.TextBox42.Top = 1.107!
        Me.TextBox42.Width = 0.8590001!
        '
        'txtrHrFullTime
        '
        Me.txtrHrFullTime.DataField = "rHrFullTime"
        Me.txtrHrFullTime.Height = 0.166!
        Me.txtrHrFullTime.Left = 2.494!
        Me.txtrHrFullTime.Name = "txtrHrFullTime"
        Me.txtrHrFullTime.OutputFormat = "$#,##0.00"
        Me.txtrHrFullTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtrHrFullTime.Tag = ""
        Me.txtrHrFullTime.Text = Nothing
        Me.txtrHrFullTime.Top = 0.8799999!
        Me.txtrHrFullTime.Width = 0.5950001!
        '
        'txtaHrFullTime
        '
        Me.txtaHrFullTime.DataField = "aHrFullTime"
        Me.txtaHrFullTime.Height = 0.164!
        Me.txtaHrFullTime.Left = 2.494!
        Me.txtaHrFullTime.Name = "txtaHrFullTime"
        Me.txtaHrFullTime.OutputFormat = "$#,##0.00"
        Me.txtaHrFullTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtaHrFullTime.Tag = ""
        Me.txtaHrFullTime.Text = Nothing
        Me.txtaHrFullTime.Top = 1.071999!
        Me.txtaHrFullTime.Width = 0.595!
        '
        'txtrHrPartTime
        '
        Me.txtrHrPartTime.DataField = "rHrPartTime"
        Me.txtrHrPartTime.Height = 0.1639999!
        Me.txtrHrPartTime.Left = 5.322!
        Me.txtrHrPartTime.Name = "txtrHrPartTime"
        Me.txtrHrPartTime.OutputFormat = "$#,##0.00"
        Me.txtrHrPartTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtrHrPartTime.Tag = ""
        Me.txtrHrPartTime.Text = Nothing
        Me.txtrHrPartTime.Top = 0.882!
        Me.txtrHrPartTime.Width = 0.5510001!
        '
        'txtaHrPartTime
        '
        Me.txtaHrPartTime.DataField = "aHrPartTime"
        Me.txtaHrPartTime.Height = 0.1659996!
        Me.txtaHrPartTime.Left = 5.322!
        Me.txtaHrPartTime.Name = "txtaHrPartTime"
        Me.txtaHrPartTime.OutputFormat = "$#,##0.00"
        Me.txtaHrPartTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtaHrPartTime.Tag = ""
        Me.txtaHrPartTime.Text = Nothing
        Me.txtaHrPartTime.Top = 1.068!
        Me.txtaHrPartTime.Width = 0.5510001!
        '
        'txtrDailyFullTime
        '
        Me.txtrDailyFullTime.DataField = "rDailyFullTime"
        Me.txtrDailyFullTime.Height = 0.166!
        Me.txtrDailyFullTime.Left = 3.151!
        Me.txtrDailyFullTime.Name = "txtrDailyFullTime"
        Me.txtrDailyFullTime.OutputFormat = "$#,##0.00"
        Me.txtrDailyFullTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtrDailyFullTime.Tag = ""
        Me.txtrDailyFullTime.Text = Nothing
        Me.txtrDailyFullTime.Top = 0.8800001!
        Me.txtrDailyFullTime.Width = 0.6630001!
        '
        'txtaDailyFullTime
        '
        Me.txtaDailyFullTime.DataField = "aDailyFullTime"
        Me.txtaDailyFullTime.Height = 0.164!
        Me.txtaDailyFullTime.Left = 3.151!
        Me.txtaDailyFullTime.Name = "txtaDailyFullTime"
        Me.txtaDailyFullTime.OutputFormat = "$#,##0.00"
        Me.txtaDailyFullTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtaDailyFullTime.Tag = ""
        Me.txtaDailyFullTime.Text = Nothing
        Me.txtaDailyFullTime.Top = 1.072!
        Me.txtaDailyFullTime.Width = 0.6720002!
        '
        'txtrDailyPartTime
        '
        Me.txtrDailyPartTime.DataField = "rDailyPartTime"
        Me.txtrDailyPartTime.Height = 0.1639999!
        Me.txtrDailyPartTime.Left = 5.917!
        Me.txtrDailyPartTime.Name = "txtrDailyPartTime"
        Me.txtrDailyPartTime.OutputFormat = "$#,##0.00"
        Me.txtrDailyPartTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtrDailyPartTime.Tag = ""
        Me.txtrDailyPartTime.Text = Nothing
        Me.txtrDailyPartTime.Top = 0.882!
        Me.txtrDailyPartTime.Width = 0.684!
        '
        'txtaDailyPartTime
        '
        Me.txtaDailyPartTime.DataField = "aDailyPartTime"
        Me.txtaDailyPartTime.Height = 0.1659996!
        Me.txtaDailyPartTime.Left = 5.917!
        Me.txtaDailyPartTime.Name = "txtaDailyPartTime"
        Me.txtaDailyPartTime.OutputFormat = "$#,##0.00"
        Me.txtaDailyPartTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtaDailyPartTime.Tag = ""
        Me.txtaDailyPartTime.Text = Nothing
        Me.txtaDailyPartTime.Top = 1.068!
        Me.txtaDailyPartTime.Width = 0.684!
        '
        'txtrWeeklyFullTime
        '
        Me.txtrWeeklyFullTime.DataField = "rWeeklyFullTime"
        Me.txtrWeeklyFullTime.Height = 0.166!
        Me.txtrWeeklyFullTime.Left = 3.868!
        Me.txtrWeeklyFullTime.Name = "txtrWeeklyFullTime"
        Me.txtrWeeklyFullTime.OutputFormat = "$#,##0.00"
        Me.txtrWeeklyFullTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtrWeeklyFullTime.Tag = ""
        Me.txtrWeeklyFullTime.Text = Nothing
        Me.txtrWeeklyFullTime.Top = 0.882!
        Me.txtrWeeklyFullTime.Width = 0.6629998!
        '
        'txtaWeeklyFullTime
        '
        Me.txtaWeeklyFullTime.DataField = "aWeeklyFullTime"
        Me.txtaWeeklyFullTime.Height = 0.164!
        Me.txtaWeeklyFullTime.Left = 3.868!
        Me.txtaWeeklyFullTime.Name = "txtaWeeklyFullTime"
        Me.txtaWeeklyFullTime.OutputFormat = "$#,##0.00"
        Me.txtaWeeklyFullTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtaWeeklyFullTime.Tag = ""
        Me.txtaWeeklyFullTime.Text = Nothing
        Me.txtaWeeklyFullTime.Top = 1.068!
        Me.txtaWeeklyFullTime.Width = 0.6629998!
        '
        'txtrWeeklyPartTime
        '
        Me.txtrWeeklyPartTime.DataField = "rWeeklyPartTime"
        Me.txtrWeeklyPartTime.Height = 0.1639999!
        Me.txtrWeeklyPartTime.Left = 6.655001!
        Me.txtrWeeklyPartTime.Name = "txtrWeeklyPartTime"
        Me.txtrWeeklyPartTime.OutputFormat = "$#,##0.00"
        Me.txtrWeeklyPartTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtrWeeklyPartTime.Tag = ""
        Me.txtrWeeklyPartTime.Text = Nothing
        Me.txtrWeeklyPartTime.Top = 0.8800001!
        Me.txtrWeeklyPartTime.Width = 0.6729999!
        '
        'txtaWeeklyPartTime
        '
        Me.txtaWeeklyPartTime.DataField = "aWeeklyPartTime"
        Me.txtaWeeklyPartTime.Height = 0.1659996!
        Me.txtaWeeklyPartTime.Left = 6.655001!
        Me.txtaWeeklyPartTime.Name = "txtaWeeklyPartTime"
        Me.txtaWeeklyPartTime.OutputFormat = "$#,##0.00"
        Me.txtaWeeklyPartTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtaWeeklyPartTime.Tag = ""
        Me.txtaWeeklyPartTime.Text = Nothing
        Me.txtaWeeklyPartTime.Top = 1.068!
        Me.txtaWeeklyPartTime.Width = 0.6729999!
        '
        'txtrMonthlyFullTime
        '
        Me.txtrMonthlyFullTime.DataField = "rMonthlyFullTime"
        Me.txtrMonthlyFullTime.Height = 0.166!
        Me.txtrMonthlyFullTime.Left = 4.576!
        Me.txtrMonthlyFullTime.Name = "txtrMonthlyFullTime"
        Me.txtrMonthlyFullTime.OutputFormat = "$#,##0.00"
        Me.txtrMonthlyFullTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtrMonthlyFullTime.Tag = ""
        Me.txtrMonthlyFullTime.Text = Nothing
        Me.txtrMonthlyFullTime.Top = 0.878!
        Me.txtrMonthlyFullTime.Width = 0.6730003!
        '
        'txtaMonthlyFullTime
        '
        Me.txtaMonthlyFullTime.DataField = "aMonthlyFullTime"
        Me.txtaMonthlyFullTime.Height = 0.164!
        Me.txtaMonthlyFullTime.Left = 4.576!
        Me.txtaMonthlyFullTime.Name = "txtaMonthlyFullTime"
        Me.txtaMonthlyFullTime.OutputFormat = "$#,##0.00"
        Me.txtaMonthlyFullTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtaMonthlyFullTime.Tag = ""
        Me.txtaMonthlyFullTime.Text = Nothing
        Me.txtaMonthlyFullTime.Top = 1.072!
        Me.txtaMonthlyFullTime.Width = 0.6730003!
        '
        'txtrMonthlyPartTime
        '
        Me.txtrMonthlyPartTime.DataField = "rMonthlyPartTime"
        Me.txtrMonthlyPartTime.Height = 0.1639999!
        Me.txtrMonthlyPartTime.Left = 7.4!
        Me.txtrMonthlyPartTime.Name = "txtrMonthlyPartTime"
        Me.txtrMonthlyPartTime.OutputFormat = "$#,##0.00"
        Me.txtrMonthlyPartTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtrMonthlyPartTime.Tag = ""
        Me.txtrMonthlyPartTime.Text = Nothing
        Me.txtrMonthlyPartTime.Top = 0.8800001!
        Me.txtrMonthlyPartTime.Width = 0.5750008!
        '
        'txtaMonthlyPartTime
        '
        Me.txtaMonthlyPartTime.DataField = "aMonthlyPartTime"
        Me.txtaMonthlyPartTime.Height = 0.1659996!
        Me.txtaMonthlyPartTime.Left = 7.4!
        Me.txtaMonthlyPartTime.Name = "txtaMonthlyPartTime"
        Me.txtaMonthlyPartTime.OutputFormat = "$#,##0.00"
        Me.txtaMonthlyPartTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtaMonthlyPartTime.Tag = ""
        Me.txtaMonthlyPartTime.Text = Nothing
        Me.txtaMonthlyPartTime.Top = 1.068!
        Me.txtaMonthlyPartTime.Width = 0.5750007!
        '
        'Line16
        '
        Me.Line16.Height = 0.0!
        Me.Line16.Left = 1.87!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 1.048!
        Me.Line16.Width = 5.395!
        Me.Line16.X1 = 1.87!
        Me.Line16.X2 = 7.265!
        Me.Line16.Y1 = 1.048!
        Me.Line16.Y2 = 1.048!
        '
        'Line12
        '
        Me.Line12.Height = 0.0!
        Me.Line12.Left = 0.015!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 1.236!
        Me.Line12.Width = 7.996!
        Me.Line12.X1 = 0.015!
        Me.Line12.X2 = 8.011!
        Me.Line12.Y1 = 1.236!
        Me.Line12.Y2 = 1.236!
        '
        'ScheduleIDFooter
        '
        Me.ScheduleIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape2, Me.Shape1, Me.txtaHrFullTime, Me.txtrHrFullTime, Me.Label31, Me.Label33, Me.Label40, Me.Label39, Me.Label242, Me.txtFullTimeFee, Me.txtPartTimeFee, Me.FeeRateType, Me.Label21, Me.Label34, Me.Line13, Me.Label36, Me.Line14, Me.Label37, Me.Label38, Me.Line15, Me.Label35, Me.Line19, Me.Label41, Me.Line20, Me.Label42, Me.Line21, Me.Label43, Me.Line22, Me.Label44, Me.Line23, Me.Label45, Me.Line24, Me.Label46, Me.Line25, Me.Label47, Me.Line26, Me.Label48, Me.Line27, Me.Label50, Me.TextBox42, Me.txtrHrPartTime, Me.txtaHrPartTime, Me.txtrDailyFullTime, Me.txtaDailyFullTime, Me.txtrDailyPartTime, Me.txtaDailyPartTime, Me.txtrWeeklyFullTime, Me.txtaWeeklyFullTime, Me.txtrWeeklyPartTime, Me.txtaWeeklyPartTime, Me.txtrMonthlyFullTime, Me.txtaMonthlyFullTime, Me.txtrMonthlyPartTime, Me.txtaMonthlyPartTime, Me.Line16, Me.Line12, Me.Line18, Me.txtNotes})
        Me.ScheduleIDFooter.Height = 1.441416!
        Me.ScheduleIDFooter.Name = "ScheduleIDFooter"
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.Silver
        Me.Shape1.Height = 0.1990001!
        Me.Shape1.Left = 1.87!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, System.Nullable(Of Single)), Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 0.849!
        Me.Shape1.Width = 6.138!
        '
        'txtNotes
        '
        Me.txtNotes.DataField = "Memo"
        Me.txtNotes.Height = 0.1666667!
        Me.txtNotes.Left = 0.458!
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.OutputFormat = "$#,##0.00"
        Me.txtNotes.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtNotes.Tag = ""
        Me.txtNotes.Text = "Notes"
        Me.txtNotes.Top = 0.0!
        Me.txtNotes.Width = 6.797!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'CertificateHeader
        '
        Me.CertificateHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.LogoImage, Me.lblAgreement, Me.txtSchedule, Me.lblScheduleID, Me.lnCertID, Me.lblPaidByAgency, Me.lblPaidByParent, Me.chkOriginal, Me.chkAmendment, Me.Label2, Me.txtStartDate, Me.txtStopDate, Me.Label51})
        Me.CertificateHeader.Height = 1.901333!
        Me.CertificateHeader.Name = "CertificateHeader"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label49})
        Me.GroupFooter1.Height = 0.188!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Label49
        '
        Me.Label49.Height = 0.188!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 0.9869165!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set:" &
    " 1"
        Me.Label49.Tag = ""
        Me.Label49.Text = "Distribution: Claims file – White   Parent – Yellow   Provider – Pink"
        Me.Label49.Top = 0.0!
        Me.Label49.Width = 6.047!
        '
        'CertificateReport_Belvolin
        '
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.208!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.CertificateHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAgreement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblScheduleID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPaidByAgency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPaidByParent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOriginal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAmendment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeekDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chckExempt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chckSchoolSiteExempt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chckLicensedFDC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chckLicensedCCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderPayeeName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildDOB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chckSchedVar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chckSetSched, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FeeRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrHrFullTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtaHrFullTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrHrPartTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtaHrPartTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrDailyFullTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtaDailyFullTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrDailyPartTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtaDailyPartTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrWeeklyFullTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtaWeeklyFullTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrWeeklyPartTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtaWeeklyPartTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrMonthlyFullTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtaMonthlyFullTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrMonthlyPartTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtaMonthlyPartTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class

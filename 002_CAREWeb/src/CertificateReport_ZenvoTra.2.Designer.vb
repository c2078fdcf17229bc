Partial Class CertificateReport_ZenvoTra
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CertificateReport_ZenvoTra))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.lblAgreement = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSchedule = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblScheduleID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lnCertID = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox35 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox34 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox33 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox32 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderPayeeName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.chckExempt = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox37 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox38 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox39 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.subText = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox36 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SignImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.TextBox42 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ScheduleIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtAge = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox41 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape6 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label130 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildDOB = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label132 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line31 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line33 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape5 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ScheduleIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtComment = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblRateTypeCodes = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.CertificateHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox40 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAgreement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblScheduleID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderPayeeName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chckExempt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SignImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildDOB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRateTypeCodes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        'PageHeader
        Me.PageHeader.Height = 0.02158332!
        Me.PageHeader.Name = "PageHeader"
        'LogoImage
        Me.LogoImage.Height = 0.969!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0.032!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0.0!
        Me.LogoImage.Width = 2.012!
        'lblAgreement
        Me.lblAgreement.Height = 0.209!
        Me.lblAgreement.HyperLink = Nothing
        Me.lblAgreement.Left = 0.005000001!
        Me.lblAgreement.Name = "lblAgreement"
        Me.lblAgreement.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.lblAgreement.Tag = ""
        Me.lblAgreement.Text = "CERTIFICATE FOR CHILD CARE SERVICES"
        Me.lblAgreement.Top = 1.183!
        Me.lblAgreement.Width = 7.863001!
        'txtSchedule
        Me.txtSchedule.DataField = "ProgramCostCenter"
        Me.txtSchedule.Height = 0.1666667!
        Me.txtSchedule.Left = 0.673!
        Me.txtSchedule.Name = "txtSchedule"
        Me.txtSchedule.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtSchedule.Tag = ""
        Me.txtSchedule.Text = "CostCenter"
        Me.txtSchedule.Top = 1.404!
        Me.txtSchedule.Width = 1.396!
        'lblScheduleID
        Me.lblScheduleID.Height = 0.1875!
        Me.lblScheduleID.HyperLink = Nothing
        Me.lblScheduleID.Left = 0.04200006!
        Me.lblScheduleID.Name = "lblScheduleID"
        Me.lblScheduleID.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 0"
        Me.lblScheduleID.Tag = ""
        Me.lblScheduleID.Text = "Pseudo #:"
        Me.lblScheduleID.Top = 1.404!
        Me.lblScheduleID.Width = 0.631!
        'lnCertID
        Me.lnCertID.Height = 0.0!
        Me.lnCertID.Left = 0.673!
        Me.lnCertID.LineWeight = 0.0!
        Me.lnCertID.Name = "lnCertID"
        Me.lnCertID.Tag = ""
        Me.lnCertID.Top = 1.581!
        Me.lnCertID.Width = 1.458!
        Me.lnCertID.X1 = 0.673!
        Me.lnCertID.X2 = 2.131!
        Me.lnCertID.Y1 = 1.581!
        Me.lnCertID.Y2 = 1.581!
        'Detail
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox7, Me.TextBox5, Me.TextBox27, Me.TextBox28, Me.TextBox24, Me.TextBox23, Me.TextBox22, Me.TextBox21, Me.TextBox20, Me.TextBox19, Me.TextBox18, Me.TextBox6, Me.TextBox35, Me.TextBox34, Me.TextBox33, Me.TextBox32, Me.TextBox31, Me.TextBox30, Me.TextBox29, Me.TextBox25, Me.TextBox2, Me.TextBox26})
        Me.Detail.Height = 0.483!
        Me.Detail.Name = "Detail"
        'TextBox7
        Me.TextBox7.DataField = "CareTime"
        Me.TextBox7.Height = 0.419!
        Me.TextBox7.Left = 0.284!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Style = "font-size: 9pt; text-align: left; ddo-char-set: 1"
        Me.TextBox7.Text = "CT"
        Me.TextBox7.Top = 0.02!
        Me.TextBox7.Width = 0.241!
        'TextBox5
        Me.TextBox5.DataField = "RateType"
        Me.TextBox5.Height = 0.471!
        Me.TextBox5.Left = 0.567!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "font-size: 9pt; text-align: center; ddo-char-set: 1"
        Me.TextBox5.Text = "RateType"
        Me.TextBox5.Top = 0.0!
        Me.TextBox5.Width = 0.4680001!
        'TextBox27
        Me.TextBox27.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox27.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox27.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox27.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox27.Height = 0.477!
        Me.TextBox27.Left = 0.567!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.OutputFormat = resources.GetString("TextBox27.OutputFormat")
        Me.TextBox27.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-s" &
    "et: 1"
        Me.TextBox27.Tag = ""
        Me.TextBox27.Text = Nothing
        Me.TextBox27.Top = 0.0!
        Me.TextBox27.Width = 0.479!
        'TextBox28
        Me.TextBox28.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox28.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox28.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox28.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox28.Height = 0.477!
        Me.TextBox28.Left = 1.046!
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.OutputFormat = resources.GetString("TextBox28.OutputFormat")
        Me.TextBox28.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox28.Tag = ""
        Me.TextBox28.Text = Nothing
        Me.TextBox28.Top = 0.0!
        Me.TextBox28.Width = 0.8310001!
        'TextBox24
        Me.TextBox24.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox24.DataField = "SunHrs"
        Me.TextBox24.Height = 0.483!
        Me.TextBox24.Left = 7.093!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.OutputFormat = resources.GetString("TextBox24.OutputFormat")
        Me.TextBox24.Style = "font-family: Arial; font-size: 9pt; text-align: left; ddo-char-set: 1"
        Me.TextBox24.Text = "SunHrs"
        Me.TextBox24.Top = 0.0!
        Me.TextBox24.Width = 0.867!
        'TextBox23
        Me.TextBox23.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox23.DataField = "SatHrs"
        Me.TextBox23.Height = 0.477!
        Me.TextBox23.Left = 6.253!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.OutputFormat = resources.GetString("TextBox23.OutputFormat")
        Me.TextBox23.Style = "font-family: Arial; font-size: 9pt; text-align: left; ddo-char-set: 1"
        Me.TextBox23.Text = "SatHrs"
        Me.TextBox23.Top = 0.0!
        Me.TextBox23.Width = 0.867!
        'TextBox22
        Me.TextBox22.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox22.DataField = "FriHrs"
        Me.TextBox22.Height = 0.483!
        Me.TextBox22.Left = 5.359!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.OutputFormat = resources.GetString("TextBox22.OutputFormat")
        Me.TextBox22.Style = "font-family: Arial; font-size: 9pt; text-align: left; ddo-char-set: 1"
        Me.TextBox22.Text = "FriHrs"
        Me.TextBox22.Top = 0.0!
        Me.TextBox22.Width = 0.867!
        'TextBox21
        Me.TextBox21.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox21.DataField = "ThursHrs"
        Me.TextBox21.Height = 0.483!
        Me.TextBox21.Left = 4.494!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.OutputFormat = resources.GetString("TextBox21.OutputFormat")
        Me.TextBox21.Style = "font-family: Arial; font-size: 9pt; text-align: left; ddo-char-set: 1"
        Me.TextBox21.Text = "ThursHrs"
        Me.TextBox21.Top = 0.0!
        Me.TextBox21.Width = 0.867!
        'TextBox20
        Me.TextBox20.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox20.DataField = "WedHrs"
        Me.TextBox20.Height = 0.483!
        Me.TextBox20.Left = 3.613!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.OutputFormat = resources.GetString("TextBox20.OutputFormat")
        Me.TextBox20.Style = "font-family: Arial; font-size: 9pt; text-align: left; ddo-char-set: 1"
        Me.TextBox20.Text = "WedHrs"
        Me.TextBox20.Top = 0.0!
        Me.TextBox20.Width = 0.867!
        'TextBox19
        Me.TextBox19.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox19.DataField = "TuesHrs"
        Me.TextBox19.Height = 0.483!
        Me.TextBox19.Left = 2.744!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
        Me.TextBox19.Style = "font-family: Arial; font-size: 9pt; text-align: left; ddo-char-set: 1"
        Me.TextBox19.Text = "TuesHrs"
        Me.TextBox19.Top = 0.0!
        Me.TextBox19.Width = 0.867!
        'TextBox18
        Me.TextBox18.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox18.DataField = "MonHrs"
        Me.TextBox18.Height = 0.465!
        Me.TextBox18.Left = 1.879!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.OutputFormat = resources.GetString("TextBox18.OutputFormat")
        Me.TextBox18.Style = "font-family: Arial; font-size: 9pt; text-align: left; ddo-char-set: 1"
        Me.TextBox18.Text = "MonHrs"
        Me.TextBox18.Top = 0.0!
        Me.TextBox18.Width = 0.867!
        'TextBox6
        Me.TextBox6.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox6.DataField = "Amount"
        Me.TextBox6.Height = 0.425!
        Me.TextBox6.Left = 1.046!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "font-size: 9pt; text-align: center; ddo-char-set: 1"
        Me.TextBox6.Text = "RateType"
        Me.TextBox6.Top = 0.014!
        Me.TextBox6.Width = 0.8310002!
        'TextBox35
        Me.TextBox35.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox35.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox35.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox35.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox35.Height = 0.477!
        Me.TextBox35.Left = 7.095001!
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.OutputFormat = resources.GetString("TextBox35.OutputFormat")
        Me.TextBox35.Style = "color: Black; font-family: Arial; font-size: 8pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        Me.TextBox35.Tag = ""
        Me.TextBox35.Text = Nothing
        Me.TextBox35.Top = 0.0!
        Me.TextBox35.Width = 0.867!
        'TextBox34
        Me.TextBox34.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox34.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox34.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox34.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox34.Height = 0.477!
        Me.TextBox34.Left = 6.226!
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.OutputFormat = resources.GetString("TextBox34.OutputFormat")
        Me.TextBox34.Style = "color: Black; font-family: Arial; font-size: 8pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        Me.TextBox34.Tag = ""
        Me.TextBox34.Text = Nothing
        Me.TextBox34.Top = 0.0!
        Me.TextBox34.Width = 0.867!
        'TextBox33
        Me.TextBox33.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox33.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox33.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox33.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox33.Height = 0.477!
        Me.TextBox33.Left = 5.359!
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.OutputFormat = resources.GetString("TextBox33.OutputFormat")
        Me.TextBox33.Style = "color: Black; font-family: Arial; font-size: 8pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        Me.TextBox33.Tag = ""
        Me.TextBox33.Text = Nothing
        Me.TextBox33.Top = 0.0!
        Me.TextBox33.Width = 0.867!
        'TextBox32
        Me.TextBox32.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox32.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox32.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox32.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox32.Height = 0.477!
        Me.TextBox32.Left = 4.478!
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.OutputFormat = resources.GetString("TextBox32.OutputFormat")
        Me.TextBox32.Style = "color: Black; font-family: Arial; font-size: 8pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        Me.TextBox32.Tag = ""
        Me.TextBox32.Text = Nothing
        Me.TextBox32.Top = 0.0!
        Me.TextBox32.Width = 0.8809996!
        'TextBox31
        Me.TextBox31.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox31.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox31.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox31.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox31.Height = 0.477!
        Me.TextBox31.Left = 3.611!
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.OutputFormat = resources.GetString("TextBox31.OutputFormat")
        Me.TextBox31.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.TextBox31.Tag = ""
        Me.TextBox31.Text = Nothing
        Me.TextBox31.Top = 0.0!
        Me.TextBox31.Width = 0.867!
        'TextBox30
        Me.TextBox30.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox30.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox30.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox30.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox30.Height = 0.477!
        Me.TextBox30.Left = 2.744!
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.OutputFormat = resources.GetString("TextBox30.OutputFormat")
        Me.TextBox30.Style = "color: Black; font-family: Arial; font-size: 8pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        Me.TextBox30.Tag = ""
        Me.TextBox30.Text = Nothing
        Me.TextBox30.Top = 0.0!
        Me.TextBox30.Width = 0.8669997!
        'TextBox29
        Me.TextBox29.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox29.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox29.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox29.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox29.Height = 0.477!
        Me.TextBox29.Left = 1.877!
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.OutputFormat = resources.GetString("TextBox29.OutputFormat")
        Me.TextBox29.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.TextBox29.Tag = ""
        Me.TextBox29.Text = Nothing
        Me.TextBox29.Top = 0.0!
        Me.TextBox29.Width = 0.867!
        'TextBox25
        Me.TextBox25.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox25.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox25.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox25.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox25.Height = 0.477!
        Me.TextBox25.Left = 0.0!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.OutputFormat = resources.GetString("TextBox25.OutputFormat")
        Me.TextBox25.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
        Me.TextBox25.Tag = ""
        Me.TextBox25.Text = Nothing
        Me.TextBox25.Top = 0.0!
        Me.TextBox25.Width = 0.267!
        'TextBox2
        Me.TextBox2.DataField = "nonschool"
        Me.TextBox2.Height = 0.419!
        Me.TextBox2.Left = 0.036!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "font-size: 9pt; text-align: left; ddo-char-set: 1"
        Me.TextBox2.Text = "S"
        Me.TextBox2.Top = 0.02!
        Me.TextBox2.Width = 0.199!
        'TextBox26
        Me.TextBox26.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox26.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox26.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox26.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox26.Height = 0.477!
        Me.TextBox26.Left = 0.267!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.OutputFormat = resources.GetString("TextBox26.OutputFormat")
        Me.TextBox26.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
        Me.TextBox26.Tag = ""
        Me.TextBox26.Text = Nothing
        Me.TextBox26.Top = 0.0!
        Me.TextBox26.Width = 0.3!
        'txtEffectiveDate
        Me.txtEffectiveDate.DataField = "StartDate"
        Me.txtEffectiveDate.Height = 0.188!
        Me.txtEffectiveDate.Left = 0.9110001!
        Me.txtEffectiveDate.Name = "txtEffectiveDate"
        Me.txtEffectiveDate.OutputFormat = resources.GetString("txtEffectiveDate.OutputFormat")
        Me.txtEffectiveDate.Style = "font-size: 9pt; text-align: left; ddo-char-set: 1"
        Me.txtEffectiveDate.Text = "StartDate"
        Me.txtEffectiveDate.Top = 0.02!
        Me.txtEffectiveDate.Width = 0.66!
        'PageFooter
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1})
        Me.PageFooter.Height = 0.1979167!
        Me.PageFooter.Name = "PageFooter"
        'ReportInfo1
        Me.ReportInfo1.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo1.Height = 0.1979167!
        Me.ReportInfo1.Left = 0.04200006!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8pt; text-align: left"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 1.926!
        'ProviderIDHeader
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape4, Me.Label9, Me.TextBox3, Me.Label10, Me.txtProviderPayeeName, Me.txtProviderAddress, Me.TextBox14, Me.Label11, Me.txtParentName, Me.Label13, Me.TextBox4, Me.Label2, Me.TextBox1, Me.Label3, Me.Label4, Me.chckExempt, Me.Label5, Me.CheckBox1, Me.Label6, Me.CheckBox2, Me.Label7, Me.CheckBox3, Me.Label21, Me.TextBox8, Me.TextBox37, Me.TextBox38, Me.Label37})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 1.636084!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        'Label9
        Me.Label9.Height = 0.1875!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.218!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Telephone:"
        Me.Label9.Top = 1.179!
        Me.Label9.Width = 0.817!
        'TextBox3
        Me.TextBox3.DataField = "ProviderPhoneFormatted"
        Me.TextBox3.Height = 0.187!
        Me.TextBox3.Left = 1.035!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "Provider Phone"
        Me.TextBox3.Top = 1.179!
        Me.TextBox3.Width = 2.681!
        'Label10
        Me.Label10.Height = 0.2079999!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 1.035!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 11.25pt; font-weight: bold; text-align: left; text-decor" &
    "ation: none; ddo-char-set: 0"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Provider Information"
        Me.Label10.Top = 0.042!
        Me.Label10.Width = 2.932!
        'txtProviderPayeeName
        Me.txtProviderPayeeName.DataField = "ProviderPayeeName"
        Me.txtProviderPayeeName.Height = 0.15625!
        Me.txtProviderPayeeName.Left = 1.035!
        Me.txtProviderPayeeName.Name = "txtProviderPayeeName"
        Me.txtProviderPayeeName.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; te" &
    "xt-align: left; white-space: inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.txtProviderPayeeName.Tag = "Source=ParentName"
        Me.txtProviderPayeeName.Text = "ProviderPayeeName"
        Me.txtProviderPayeeName.Top = 0.355!
        Me.txtProviderPayeeName.Width = 2.918!
        'txtProviderAddress
        Me.txtProviderAddress.DataField = "ProviderAddress"
        Me.txtProviderAddress.Height = 0.15625!
        Me.txtProviderAddress.Left = 1.035!
        Me.txtProviderAddress.Name = "txtProviderAddress"
        Me.txtProviderAddress.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtProviderAddress.Tag = ""
        Me.txtProviderAddress.Text = "ProviderAddress"
        Me.txtProviderAddress.Top = 0.523!
        Me.txtProviderAddress.Width = 2.972!
        'TextBox14
        Me.TextBox14.DataField = "ProviderCityStateZip"
        Me.TextBox14.Height = 0.15625!
        Me.TextBox14.Left = 1.035!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "ProviderCityStateZip"
        Me.TextBox14.Top = 0.71!
        Me.TextBox14.Width = 2.957!
        'Label11
        Me.Label11.Height = 0.2079999!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 4.194!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 11.25pt; font-weight: bold; text-align: left; text-decor" &
    "ation: none; ddo-char-set: 0"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Family Information"
        Me.Label11.Top = 0.042!
        Me.Label11.Width = 3.029001!
        'txtParentName
        Me.txtParentName.DataField = "ParentName"
        Me.txtParentName.Height = 0.177!
        Me.txtParentName.Left = 4.194!
        Me.txtParentName.Name = "txtParentName"
        Me.txtParentName.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtParentName.Tag = "Source=ParentName"
        Me.txtParentName.Text = "ParentName"
        Me.txtParentName.Top = 0.323!
        Me.txtParentName.Width = 3.72!
        'Label13
        Me.Label13.Height = 0.1770833!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 4.193!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Home:"
        Me.Label13.Top = 0.679!
        Me.Label13.Width = 0.4429998!
        'TextBox4
        Me.TextBox4.DataField = "ParentPhoneFormatted"
        Me.TextBox4.Height = 0.156!
        Me.TextBox4.Left = 4.637001!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "FamilyHomePhone"
        Me.TextBox4.Top = 0.679!
        Me.TextBox4.Width = 3.179667!
        'Label2
        Me.Label2.Height = 0.1560833!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 4.193!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Work:"
        Me.Label2.Top = 0.898!
        Me.Label2.Width = 0.4429998!
        'TextBox1
        Me.TextBox1.DataField = "ParentWorkPhoneFormatted"
        Me.TextBox1.Height = 0.188!
        Me.TextBox1.Left = 4.637001!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "FamilyWorkPhone"
        Me.TextBox1.Top = 0.866!
        Me.TextBox1.Width = 3.196668!
        'Label3
        Me.Label3.Height = 0.1875!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.07300001!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 9pt; font-style: italic; font-weight: bold; text-align:" &
    " left; ddo-char-set: 0"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Provider Type:"
        Me.Label3.Top = 1.433!
        Me.Label3.Width = 1.031!
        'Label4
        Me.Label4.Height = 0.1770833!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 5.378!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Exempt"
        Me.Label4.Top = 1.443!
        Me.Label4.Width = 0.4909987!
        'chckExempt
        Me.chckExempt.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chckExempt.DataField = "Exempt"
        Me.chckExempt.Height = 0.177!
        Me.chckExempt.Left = 5.869!
        Me.chckExempt.Name = "chckExempt"
        Me.chckExempt.Style = ""
        Me.chckExempt.Text = ""
        Me.chckExempt.Top = 1.443!
        Me.chckExempt.Width = 0.2810001!
        'Label5
        Me.Label5.Height = 0.1770833!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 6.256!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "LE or School District"
        Me.Label5.Top = 1.443!
        Me.Label5.Width = 1.237!
        'CheckBox1
        Me.CheckBox1.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox1.DataField = "SchoolDistrictsSite"
        Me.CheckBox1.Height = 0.187!
        Me.CheckBox1.Left = 7.49!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 1.423!
        Me.CheckBox1.Width = 0.2810001!
        'Label6
        Me.Label6.Height = 0.1770833!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.385!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Child Care Center"
        Me.Label6.Top = 1.443!
        Me.Label6.Width = 1.078001!
        'CheckBox2
        Me.CheckBox2.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox2.DataField = "ChildCareCenter"
        Me.CheckBox2.Height = 0.177!
        Me.CheckBox2.Left = 4.446001!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Top = 1.443!
        Me.CheckBox2.Width = 0.2810001!
        'Label7
        Me.Label7.Height = 0.1770833!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 1.423!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Family Child Care Home"
        Me.Label7.Top = 1.433!
        Me.Label7.Width = 1.397!
        'CheckBox3
        Me.CheckBox3.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox3.DataField = "FamilyChildCareHome"
        Me.CheckBox3.Height = 0.187!
        Me.CheckBox3.Left = 2.82!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = ""
        Me.CheckBox3.Top = 1.433!
        Me.CheckBox3.Width = 0.2810001!
        'Label21
        Me.Label21.Height = 0.1875!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.03600001!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label21.Tag = ""
        Me.Label21.Text = "Contact Name:"
        Me.Label21.Top = 0.929!
        Me.Label21.Width = 0.9990001!
        'TextBox8
        Me.TextBox8.DataField = "ContactName"
        Me.TextBox8.Height = 0.187!
        Me.TextBox8.Left = 1.035!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "ContactName"
        Me.TextBox8.Top = 0.929!
        Me.TextBox8.Width = 2.665!
        'TextBox37
        Me.TextBox37.DataField = "ParentAddress"
        Me.TextBox37.Height = 0.15625!
        Me.TextBox37.Left = 4.193!
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox37.Tag = ""
        Me.TextBox37.Text = "ParentAddress"
        Me.TextBox37.Top = 0.5!
        Me.TextBox37.Width = 3.731001!
        'TextBox38
        Me.TextBox38.DataField = "FamilyID"
        Me.TextBox38.Height = 0.177!
        Me.TextBox38.Left = 4.637001!
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox38.Tag = ""
        Me.TextBox38.Text = "FamID"
        Me.TextBox38.Top = 1.116!
        Me.TextBox38.Width = 0.5010001!
        'Label37
        Me.Label37.Height = 0.177!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 4.193!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label37.Tag = ""
        Me.Label37.Text = "ID:"
        Me.Label37.Top = 1.116!
        Me.Label37.Width = 0.4430003!
        'Shape4
        Me.Shape4.Height = 1.38!
        Me.Shape4.Left = 0.015!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Top = 0.0!
        Me.Shape4.Width = 7.945001!
        'TextBox39
        Me.TextBox39.DataField = "ProviderID"
        Me.TextBox39.Height = 0.1880001!
        Me.TextBox39.Left = 2.752!
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox39.Tag = ""
        Me.TextBox39.Text = "PvID"
        Me.TextBox39.Top = 1.404!
        Me.TextBox39.Width = 0.575!
        'Label38
        Me.Label38.Height = 0.1880001!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 2.203!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label38.Tag = ""
        Me.Label38.Text = "Prov. ID:"
        Me.Label38.Top = 1.404!
        Me.Label38.Width = 0.5490003!
        'ProviderIDFooter
        Me.ProviderIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label24, Me.Line2, Me.Label25, Me.Line3, Me.Label1, Me.subText, Me.Label33, Me.Line1, Me.Label34, Me.Line4, Me.TextBox36, Me.SignImage, Me.TextBox42})
        Me.ProviderIDFooter.Height = 1.766!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        'Label24
        Me.Label24.Height = 0.1875!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.0!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label24.Tag = ""
        Me.Label24.Text = "Authorized Signature:"
        Me.Label24.Top = 0.851!
        Me.Label24.Width = 1.401!
        'Line2
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 1.401!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 1.021!
        Me.Line2.Width = 4.262!
        Me.Line2.X1 = 1.401!
        Me.Line2.X2 = 5.663!
        Me.Line2.Y1 = 1.021!
        Me.Line2.Y2 = 1.021!
        'Label25
        Me.Label25.Height = 0.1875!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 5.866!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Date:"
        Me.Label25.Top = 0.851!
        Me.Label25.Width = 0.35425!
        'Line3
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 6.253!
        Me.Line3.LineWeight = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 1.029!
        Me.Line3.Width = 1.259002!
        Me.Line3.X1 = 6.253!
        Me.Line3.X2 = 7.512002!
        Me.Line3.Y1 = 1.029!
        Me.Line3.Y2 = 1.029!
        'Label1
        Me.Label1.DataField = "AgencyName"
        Me.Label1.Height = 0.188!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.401!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Lakeview Family Services"
        Me.Label1.Top = 1.049!
        Me.Label1.Width = 4.183!
        'subText
        Me.subText.CloseBorder = False
        Me.subText.Height = 0.697!
        Me.subText.Left = 0.03200001!
        Me.subText.Name = "subText"
        Me.subText.Report = Nothing
        Me.subText.ReportName = "CertificateReport_Text"
        Me.subText.Top = 0.03200001!
        Me.subText.Width = 7.831!
        'Label33
        Me.Label33.Height = 0.1875!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.0!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label33.Tag = ""
        Me.Label33.Text = "Provider Signature:"
        Me.Label33.Top = 1.37!
        Me.Label33.Visible = False
        Me.Label33.Width = 1.401!
        'Line1
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 1.401!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 1.54!
        Me.Line1.Visible = False
        Me.Line1.Width = 4.261999!
        Me.Line1.X1 = 1.401!
        Me.Line1.X2 = 5.662999!
        Me.Line1.Y1 = 1.54!
        Me.Line1.Y2 = 1.54!
        'Label34
        Me.Label34.Height = 0.1875!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 5.866!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label34.Tag = ""
        Me.Label34.Text = "Date:"
        Me.Label34.Top = 1.37!
        Me.Label34.Visible = False
        Me.Label34.Width = 0.35425!
        'Line4
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 6.253!
        Me.Line4.LineWeight = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 1.548!
        Me.Line4.Visible = False
        Me.Line4.Width = 1.259!
        Me.Line4.X1 = 6.253!
        Me.Line4.X2 = 7.512!
        Me.Line4.Y1 = 1.548!
        Me.Line4.Y2 = 1.548!
        'TextBox36
        Me.TextBox36.DataField = "ProviderPayeeName"
        Me.TextBox36.Height = 0.15625!
        Me.TextBox36.Left = 1.401!
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: center; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox36.Tag = "Source=ParentName"
        Me.TextBox36.Text = "ProviderPayeeName"
        Me.TextBox36.Top = 1.558!
        Me.TextBox36.Visible = False
        Me.TextBox36.Width = 4.183!
        'SignImage
        Me.SignImage.DataField = "Signature"
        Me.SignImage.Height = 0.4209999!
        Me.SignImage.HyperLink = Nothing
        Me.SignImage.ImageData = Nothing
        Me.SignImage.Left = 1.476!
        Me.SignImage.LineWeight = 4.0!
        Me.SignImage.Name = "SignImage"
        Me.SignImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Stretch
        Me.SignImage.Top = 0.729!
        Me.SignImage.Width = 4.114!
        'TextBox42
        Me.TextBox42.DataField = "AgencyRepImageDate"
        Me.TextBox42.Height = 0.188!
        Me.TextBox42.Left = 6.22!
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.OutputFormat = resources.GetString("TextBox42.OutputFormat")
        Me.TextBox42.Style = "font-size: 9pt; text-align: left; ddo-char-set: 1"
        Me.TextBox42.Text = "SignatureDate"
        Me.TextBox42.Top = 0.8330001!
        Me.TextBox42.Width = 1.484!
        'ScheduleIDHeader
        Me.ScheduleIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtAge, Me.TextBox9, Me.txtChildName, Me.Label36, Me.TextBox41, Me.Label14, Me.Shape6, Me.Label30, Me.Label49, Me.Label32, Me.Label8, Me.Label130, Me.txtChildDOB, Me.Label132, Me.Label12, Me.Line31, Me.Line32, Me.Line33, Me.Label15, Me.Label16, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Line17, Me.Line11, Me.Line10, Me.Line9, Me.Line8, Me.Line7, Me.Label29, Me.Line30, Me.Line29, Me.txtEffectiveDate, Me.Label39, Me.Shape5})
        Me.ScheduleIDHeader.DataField = "ScheduleID"
        Me.ScheduleIDHeader.Height = 0.564!
        Me.ScheduleIDHeader.Name = "ScheduleIDHeader"
        'txtAge
        Me.txtAge.DataField = "ChildAgeExtended"
        Me.txtAge.Height = 0.188!
        Me.txtAge.Left = 7.067!
        Me.txtAge.Name = "txtAge"
        Me.txtAge.OutputFormat = resources.GetString("txtAge.OutputFormat")
        Me.txtAge.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtAge.Tag = ""
        Me.txtAge.Text = "ChildAge"
        Me.txtAge.Top = 0.02!
        Me.txtAge.Width = 0.8969999!
        'TextBox9
        Me.TextBox9.DataField = "ChildID"
        Me.TextBox9.Height = 0.188!
        Me.TextBox9.Left = 3.699916!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "ChildID"
        Me.TextBox9.Top = 0.02!
        Me.TextBox9.Width = 0.4950002!
        'txtChildName
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.188!
        Me.txtChildName.Left = 1.981!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space" &
    ": inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.02!
        Me.txtChildName.Width = 1.518!
        'Label36
        Me.Label36.Height = 0.188!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 3.498916!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label36.Tag = ""
        Me.Label36.Text = "ID:"
        Me.Label36.Top = 0.02!
        Me.Label36.Width = 0.201!
        'TextBox41
        Me.TextBox41.DataField = "ScheduleID"
        Me.TextBox41.Height = 0.188!
        Me.TextBox41.Left = 4.669916!
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox41.Tag = ""
        Me.TextBox41.Text = "ScheduleID"
        Me.TextBox41.Top = 0.02!
        Me.TextBox41.Width = 0.5039999!
        'Label14
        Me.Label14.Height = 0.21!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 7.097!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Sun."
        Me.Label14.Top = 0.312!
        Me.Label14.Width = 0.867!
        'Shape6
        Me.Shape6.Height = 0.347!
        Me.Shape6.Left = 0.0!
        Me.Shape6.Name = "Shape6"
        Me.Shape6.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Shape6.Top = 0.217!
        Me.Shape6.Width = 7.964!
        'Label30
        Me.Label30.Height = 0.314!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.567!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label30.Tag = ""
        Me.Label30.Text = "Pymnt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Type*"
        Me.Label30.Top = 0.23!
        Me.Label30.Width = 0.479!
        'Label49
        Me.Label49.Height = 0.301!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 0.042!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label49.Tag = ""
        Me.Label49.Text = "R/V"
        Me.Label49.Top = 0.221!
        Me.Label49.Width = 0.225!
        'Label32
        Me.Label32.Height = 0.301!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.3!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label32.Tag = ""
        Me.Label32.Text = "FT/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PT"
        Me.Label32.Top = 0.243!
        Me.Label32.Width = 0.225!
        'Label8
        Me.Label8.Height = 0.188!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.015!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Effective Date:"
        Me.Label8.Top = 0.02!
        Me.Label8.Width = 0.863!
        'Label130
        Me.Label130.Height = 0.1880833!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 5.158!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label130.Tag = ""
        Me.Label130.Text = "Date of Birth:"
        Me.Label130.Top = 0.02!
        Me.Label130.Width = 0.759!
        'txtChildDOB
        Me.txtChildDOB.DataField = "BirthDate"
        Me.txtChildDOB.Height = 0.188!
        Me.txtChildDOB.Left = 5.917!
        Me.txtChildDOB.Name = "txtChildDOB"
        Me.txtChildDOB.OutputFormat = resources.GetString("txtChildDOB.OutputFormat")
        Me.txtChildDOB.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtChildDOB.Tag = ""
        Me.txtChildDOB.Text = "BirthDate"
        Me.txtChildDOB.Top = 0.02!
        Me.txtChildDOB.Width = 0.8240008!
        'Label132
        Me.Label132.Height = 0.1876667!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 6.741001!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label132.Tag = ""
        Me.Label132.Text = "Age:"
        Me.Label132.Top = 0.02!
        Me.Label132.Width = 0.317917!
        'Label12
        Me.Label12.Height = 0.188!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 1.571!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Child:"
        Me.Label12.Top = 0.02!
        Me.Label12.Width = 0.4099172!
        'Line31
        Me.Line31.Height = 0.347!
        Me.Line31.Left = 0.567!
        Me.Line31.LineWeight = 1.0!
        Me.Line31.Name = "Line31"
        Me.Line31.Top = 0.217!
        Me.Line31.Width = 0.0!
        Me.Line31.X1 = 0.567!
        Me.Line31.X2 = 0.567!
        Me.Line31.Y1 = 0.217!
        Me.Line31.Y2 = 0.564!
        'Line32
        Me.Line32.Height = 0.334!
        Me.Line32.Left = 0.0!
        Me.Line32.LineWeight = 1.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Top = 0.23!
        Me.Line32.Width = 0.0!
        Me.Line32.X1 = 0.0!
        Me.Line32.X2 = 0.0!
        Me.Line32.Y1 = 0.23!
        Me.Line32.Y2 = 0.564!
        'Line33
        Me.Line33.Height = 0.356!
        Me.Line33.Left = 0.267!
        Me.Line33.LineWeight = 1.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Top = 0.208!
        Me.Line33.Width = 0.0!
        Me.Line33.X1 = 0.267!
        Me.Line33.X2 = 0.267!
        Me.Line33.Y1 = 0.208!
        Me.Line33.Y2 = 0.564!
        'Label15
        Me.Label15.Height = 0.21!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 6.228!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label15.Tag = ""
        Me.Label15.Text = "Sat."
        Me.Label15.Top = 0.312!
        Me.Label15.Width = 0.867!
        'Label16
        Me.Label16.Height = 0.21!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 5.361!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Fri."
        Me.Label16.Top = 0.312!
        Me.Label16.Width = 0.867!
        'Label17
        Me.Label17.Height = 0.21!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 4.494!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Thurs."
        Me.Label17.Top = 0.312!
        Me.Label17.Width = 0.867!
        'Label18
        Me.Label18.Height = 0.21!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 3.627!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label18.Tag = ""
        Me.Label18.Text = "Wed."
        Me.Label18.Top = 0.312!
        Me.Label18.Width = 0.867!
        'Label19
        Me.Label19.Height = 0.21!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 2.746!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label19.Tag = ""
        Me.Label19.Text = "Tue."
        Me.Label19.Top = 0.312!
        Me.Label19.Width = 0.867!
        'Label20
        Me.Label20.Height = 0.21!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 1.879!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Mon."
        Me.Label20.Top = 0.312!
        Me.Label20.Width = 0.8669999!
        'Line17
        Me.Line17.Height = 0.334!
        Me.Line17.Left = 2.746!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 0.217!
        Me.Line17.Width = 0.0!
        Me.Line17.X1 = 2.746!
        Me.Line17.X2 = 2.746!
        Me.Line17.Y1 = 0.217!
        Me.Line17.Y2 = 0.551!
        'Line11
        Me.Line11.Height = 0.334!
        Me.Line11.Left = 3.613!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 0.23!
        Me.Line11.Width = 0.0!
        Me.Line11.X1 = 3.613!
        Me.Line11.X2 = 3.613!
        Me.Line11.Y1 = 0.23!
        Me.Line11.Y2 = 0.564!
        'Line10
        Me.Line10.Height = 0.334!
        Me.Line10.Left = 4.478!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 0.217!
        Me.Line10.Width = 0.0!
        Me.Line10.X1 = 4.478!
        Me.Line10.X2 = 4.478!
        Me.Line10.Y1 = 0.217!
        Me.Line10.Y2 = 0.551!
        'Line9
        Me.Line9.Height = 0.334!
        Me.Line9.Left = 5.361!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0.23!
        Me.Line9.Width = 0.0!
        Me.Line9.X1 = 5.361!
        Me.Line9.X2 = 5.361!
        Me.Line9.Y1 = 0.23!
        Me.Line9.Y2 = 0.564!
        'Line8
        Me.Line8.Height = 0.356!
        Me.Line8.Left = 6.228!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 0.208!
        Me.Line8.Width = 0.0!
        Me.Line8.X1 = 6.228!
        Me.Line8.X2 = 6.228!
        Me.Line8.Y1 = 0.208!
        Me.Line8.Y2 = 0.564!
        'Line7
        Me.Line7.Height = 0.334!
        Me.Line7.Left = 7.097001!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 0.23!
        Me.Line7.Width = 0.0!
        Me.Line7.X1 = 7.097001!
        Me.Line7.X2 = 7.097001!
        Me.Line7.Y1 = 0.23!
        Me.Line7.Y2 = 0.564!
        'Label29
        Me.Label29.Height = 0.21!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 1.101!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Amount"
        Me.Label29.Top = 0.312!
        Me.Label29.Width = 0.778!
        'Line30
        Me.Line30.Height = 0.347!
        Me.Line30.Left = 1.046!
        Me.Line30.LineWeight = 1.0!
        Me.Line30.Name = "Line30"
        Me.Line30.Top = 0.217!
        Me.Line30.Width = 0.0!
        Me.Line30.X1 = 1.046!
        Me.Line30.X2 = 1.046!
        Me.Line30.Y1 = 0.217!
        Me.Line30.Y2 = 0.564!
        'Line29
        Me.Line29.Height = 0.334!
        Me.Line29.Left = 1.879!
        Me.Line29.LineWeight = 1.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Top = 0.23!
        Me.Line29.Width = 0.0!
        Me.Line29.X1 = 1.879!
        Me.Line29.X2 = 1.879!
        Me.Line29.Y1 = 0.23!
        Me.Line29.Y2 = 0.564!
        'Label39
        Me.Label39.Height = 0.188!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 4.194916!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label39.Tag = ""
        Me.Label39.Text = "Sch. ID:"
        Me.Label39.Top = 0.02!
        Me.Label39.Width = 0.475!
        'Shape5
        Me.Shape5.Height = 0.1968752!
        Me.Shape5.Left = 0.0!
        Me.Shape5.Name = "Shape5"
        Me.Shape5.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Shape5.Top = 0.02012483!
        Me.Shape5.Width = 7.964!
        'ScheduleIDFooter
        Me.ScheduleIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtComment, Me.lblRateTypeCodes, Me.Label27, Me.CheckBox4, Me.Label28, Me.CheckBox5, Me.Label31, Me.Shape1})
        Me.ScheduleIDFooter.Height = 0.8997494!
        Me.ScheduleIDFooter.Name = "ScheduleIDFooter"
        'txtComment
        Me.txtComment.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtComment.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtComment.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtComment.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtComment.DataField = "Comment"
        Me.txtComment.Height = 0.535!
        Me.txtComment.Left = 0.0!
        Me.txtComment.Name = "txtComment"
        Me.txtComment.OutputFormat = resources.GetString("txtComment.OutputFormat")
        Me.txtComment.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtComment.Tag = ""
        Me.txtComment.Text = "Comments:"
        Me.txtComment.Top = 0.313!
        Me.txtComment.Width = 7.960001!
        'lblRateTypeCodes
        Me.lblRateTypeCodes.Height = 0.1666667!
        Me.lblRateTypeCodes.HyperLink = Nothing
        Me.lblRateTypeCodes.Left = 0.0!
        Me.lblRateTypeCodes.Name = "lblRateTypeCodes"
        Me.lblRateTypeCodes.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblRateTypeCodes.Tag = "DetachedLabel"
        Me.lblRateTypeCodes.Text = "* Payment Type Codes: Hourly (H), Daily (D), Weekly (W), Monthly (M)"
        Me.lblRateTypeCodes.Top = 0.0!
        Me.lblRateTypeCodes.Width = 3.953!
        'Label27
        Me.Label27.Height = 0.1770833!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 7.49!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label27.Tag = ""
        Me.Label27.Text = "No"
        Me.Label27.Top = 0.0!
        Me.Label27.Width = 0.3382912!
        'CheckBox4
        Me.CheckBox4.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox4.DataField = "CoPayNo"
        Me.CheckBox4.Height = 0.167!
        Me.CheckBox4.Left = 7.206!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = ""
        Me.CheckBox4.Top = 0.0!
        Me.CheckBox4.Width = 0.2810001!
        'Label28
        Me.Label28.Height = 0.1770833!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 6.863999!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Yes"
        Me.Label28.Top = 0.0!
        Me.Label28.Width = 0.3052912!
        'CheckBox5
        Me.CheckBox5.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox5.DataField = "CoPayYes"
        Me.CheckBox5.Height = 0.167!
        Me.CheckBox5.Left = 6.548999!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = ""
        Me.CheckBox5.Top = 0.0!
        Me.CheckBox5.Width = 0.2810001!
        'Label31
        Me.Label31.Height = 0.1770833!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 5.974999!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Co Pay"
        Me.Label31.Top = 0.0!
        Me.Label31.Width = 0.5742912!
        'Shape1
        Me.Shape1.Height = 0.27!
        Me.Shape1.Left = 0.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 0.0!
        Me.Shape1.Width = 7.960001!
        'ReportHeader
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        'ReportFooter
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        'CertificateHeader
        Me.CertificateHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label35, Me.lblAgreement, Me.txtSchedule, Me.lblScheduleID, Me.lnCertID, Me.TextBox15, Me.Label26, Me.Line5, Me.TextBox16, Me.Label52, Me.Line6, Me.LogoImage, Me.Label22, Me.TextBox10, Me.TextBox11, Me.Label23, Me.TextBox12, Me.TextBox13, Me.TextBox17, Me.TextBox40, Me.TextBox39, Me.Label38, Me.Line12})
        Me.CertificateHeader.Height = 1.617999!
        Me.CertificateHeader.Name = "CertificateHeader"
        'Label35
        Me.Label35.DataField = "AgencyName"
        Me.Label35.Height = 0.26!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.04200006!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-size: 11.25pt; font-weight: bold; text-align: center; text-dec" &
    "oration: none; ddo-char-set: 0"
        Me.Label35.Tag = ""
        Me.Label35.Text = "Agency Name"
        Me.Label35.Top = 0.0!
        Me.Label35.Width = 7.837!
        'TextBox15
        Me.TextBox15.DataField = "ProgramCode"
        Me.TextBox15.Height = 0.1666667!
        Me.TextBox15.Left = 4.194!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "ProgramCode"
        Me.TextBox15.Top = 1.404!
        Me.TextBox15.Width = 1.396!
        'Label26
        Me.Label26.Height = 0.1875!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 3.486!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Contract:"
        Me.Label26.Top = 1.404!
        Me.Label26.Width = 0.64625!
        'Line5
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 4.132!
        Me.Line5.LineWeight = 0.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 1.581!
        Me.Line5.Width = 1.458!
        Me.Line5.X1 = 4.132!
        Me.Line5.X2 = 5.59!
        Me.Line5.Y1 = 1.581!
        Me.Line5.Y2 = 1.581!
        'TextBox16
        Me.TextBox16.DataField = "ProviderAPID"
        Me.TextBox16.Height = 0.1666667!
        Me.TextBox16.Left = 6.438!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "Provider APID"
        Me.TextBox16.Top = 1.404!
        Me.TextBox16.Width = 1.396!
        'Label52
        Me.Label52.Height = 0.1875!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 5.669!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label52.Tag = ""
        Me.Label52.Text = "Vendor #:"
        Me.Label52.Top = 1.404!
        Me.Label52.Width = 0.6752501!
        'Line6
        Me.Line6.Height = 8.392334E-05!
        Me.Line6.Left = 6.411!
        Me.Line6.LineWeight = 0.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 1.580916!
        Me.Line6.Width = 1.458001!
        Me.Line6.X1 = 6.411!
        Me.Line6.X2 = 7.869001!
        Me.Line6.Y1 = 1.581!
        Me.Line6.Y2 = 1.580916!
        'Label22
        Me.Label22.Height = 0.22!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 5.096!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 11.25pt; font-weight: bold; text-align: center; text-dec" &
    "oration: none; ddo-char-set: 0"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Mailing Address"
        Me.Label22.Top = 0.0!
        Me.Label22.Width = 2.783001!
        'TextBox10
        Me.TextBox10.DataField = "MailAddress1"
        Me.TextBox10.Height = 0.145!
        Me.TextBox10.Left = 5.096!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: center; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "MailAddress1"
        Me.TextBox10.Top = 0.19!
        Me.TextBox10.Width = 2.783002!
        'TextBox11
        Me.TextBox11.DataField = "MailAgencyCSZ"
        Me.TextBox11.Height = 0.145!
        Me.TextBox11.Left = 5.096!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: center; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "MailAgencyCSZ"
        Me.TextBox11.Top = 0.325!
        Me.TextBox11.Width = 2.783002!
        'Label23
        Me.Label23.Height = 0.195!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 5.096!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 11.25pt; font-weight: bold; text-align: center; text-dec" &
    "oration: none; ddo-char-set: 0"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Office Address"
        Me.Label23.Top = 0.46!
        Me.Label23.Width = 2.783!
        'TextBox12
        Me.TextBox12.DataField = "Address1"
        Me.TextBox12.Height = 0.145!
        Me.TextBox12.Left = 5.096!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: center; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "Address1"
        Me.TextBox12.Top = 0.64!
        Me.TextBox12.Width = 2.783002!
        'TextBox13
        Me.TextBox13.DataField = "AgencyCSZ"
        Me.TextBox13.Height = 0.145!
        Me.TextBox13.Left = 5.096!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: center; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "AgencyCSZ"
        Me.TextBox13.Top = 0.775!
        Me.TextBox13.Width = 2.783002!
        'TextBox17
        Me.TextBox17.DataField = "AgencyPhoneFormatted"
        Me.TextBox17.Height = 0.145!
        Me.TextBox17.Left = 5.096!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: center; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "AgencyPhone"
        Me.TextBox17.Top = 0.91!
        Me.TextBox17.Width = 2.783002!
        'TextBox40
        Me.TextBox40.DataField = "SpecialistName"
        Me.TextBox40.Height = 0.145!
        Me.TextBox40.Left = 5.096!
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: center; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox40.Tag = ""
        Me.TextBox40.Text = "SpecialistName"
        Me.TextBox40.Top = 1.045!
        Me.TextBox40.Width = 2.783002!
        'Line12
        Me.Line12.Height = 0.0!
        Me.Line12.Left = 2.752!
        Me.Line12.LineWeight = 0.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 1.581!
        Me.Line12.Width = 0.5749998!
        Me.Line12.X1 = 2.752!
        Me.Line12.X2 = 3.327!
        Me.Line12.Y1 = 1.581!
        Me.Line12.Y2 = 1.581!
        'GroupFooter1
        Me.GroupFooter1.Height = 0.0004999936!
        Me.GroupFooter1.Name = "GroupFooter1"
        'CertificateReport_ZenvoTra
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.15!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.008333!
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 1" &
            "0pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAgreement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblScheduleID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderPayeeName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chckExempt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SignImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildDOB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRateTypeCodes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class

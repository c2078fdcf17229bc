Partial Public Class CertificateFamilyReport_DradaBex
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart4()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CertificateFamilyReport_DradaBex))
        '
        'Label206
        '
        Me.Label206.Width = 1.041667!
        '
        'Label213
        '
        Me.Label213.Height = 0.15625!
        Me.Label213.HyperLink = Nothing
        Me.Label213.Left = 1.666667!
        Me.Label213.Name = "Label213"
        Me.Label213.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label213.Tag = ""
        Me.Label213.Text = "Any sibling discount is included  in the above rates"
        Me.Label213.Top = 1.490583!
        Me.Label213.Width = 2.583333!
        '
        'Label215
        '
        Me.Label215.Height = 0.1770833!
        Me.Label215.HyperLink = Nothing
        Me.Label215.Left = 1.364583!
        Me.Label215.Name = "Label215"
        Me.Label215.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label215.Tag = ""
        Me.Label215.Text = "Yes"
        Me.Label215.Top = 1.501!
        Me.Label215.Width = 0.2604167!
        '
        'Label216
        '
        Me.Label216.Height = 0.1770833!
        Me.Label216.HyperLink = Nothing
        Me.Label216.Left = 0!
        Me.Label216.Name = "Label216"
        Me.Label216.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label216.Tag = ""
        Me.Label216.Text = "Type of care:"
        Me.Label216.Top = 1.688499!
        Me.Label216.Width = 5.604167!
        '
        'txtProviderType
        '
        Me.txtProviderType.DataField = "ProviderType"
        Me.txtProviderType.Height = 0.15625!
        Me.txtProviderType.Left = 0.875!
        Me.txtProviderType.Name = "txtProviderType"
        Me.txtProviderType.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtProviderType.Tag = ""
        Me.txtProviderType.Text = "ProviderType"
        Me.txtProviderType.Top = 1.688499!
        Me.txtProviderType.Width = 4.708333!
        '
        'Line220
        '
        Me.Line220.Height = 0!
        Me.Line220.Left = 1.666667!
        Me.Line220.LineWeight = 0!
        Me.Line220.Name = "Line220"
        Me.Line220.Tag = ""
        Me.Line220.Top = 1.646833!
        Me.Line220.Width = 2.541666!
        Me.Line220.X1 = 1.666667!
        Me.Line220.X2 = 4.208333!
        Me.Line220.Y1 = 1.646833!
        Me.Line220.Y2 = 1.646833!
        '
        'Line241
        '
        Me.Line241.Height = 0!
        Me.Line241.Left = 6.375!
        Me.Line241.LineWeight = 0!
        Me.Line241.Name = "Line241"
        Me.Line241.Tag = ""
        Me.Line241.Top = 1.11525!
        Me.Line241.Width = 1.083333!
        Me.Line241.X1 = 6.375!
        Me.Line241.X2 = 7.458333!
        Me.Line241.Y1 = 1.11525!
        Me.Line241.Y2 = 1.11525!
        '
        'txtProviderTypeID
        '
        Me.txtProviderTypeID.DataField = "ProviderTypeID"
        Me.txtProviderTypeID.Height = 0.15625!
        Me.txtProviderTypeID.Left = 5.666667!
        Me.txtProviderTypeID.Name = "txtProviderTypeID"
        Me.txtProviderTypeID.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtProviderTypeID.Tag = ""
        Me.txtProviderTypeID.Text = "ProviderTypeID"
        Me.txtProviderTypeID.Top = 1.698917!
        Me.txtProviderTypeID.Visible = False
        Me.txtProviderTypeID.Width = 1.34375!
        '
        'txtProviderPayeeNameLabel
        '
        Me.txtProviderPayeeNameLabel.DataField = "ProviderPayeeLabel"
        Me.txtProviderPayeeNameLabel.Height = 0.1666667!
        Me.txtProviderPayeeNameLabel.Left = 0!
        Me.txtProviderPayeeNameLabel.Name = "txtProviderPayeeNameLabel"
        Me.txtProviderPayeeNameLabel.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtProviderPayeeNameLabel.Tag = "Source=ParentName"
        Me.txtProviderPayeeNameLabel.Text = "ProviderPayeeLabel"
        Me.txtProviderPayeeNameLabel.Top = 0.9590001!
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
        Me.chkAboveRMR.Top = 0.729!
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
        Me.chkNonZeroCoPay.Top = 0.729!
        Me.chkNonZeroCoPay.Visible = False
        Me.chkNonZeroCoPay.Width = 0.2080001!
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
        Me.chkSiblingDiscount.Top = 1.500917!
        Me.chkSiblingDiscount.Width = 0.2810001!
        '
        'Label197
        '
        Me.Label197.Height = 0.1770833!
        Me.Label197.HyperLink = Nothing
        Me.Label197.Left = 0!
        Me.Label197.Name = "Label197"
        Me.Label197.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label197.Tag = ""
        Me.Label197.Text = "Registration/Materials Fee"
        Me.Label197.Top = 1.313!
        Me.Label197.Width = 7.4375!
        '
        'txtRegistrationMaterials
        '
        Me.txtRegistrationMaterials.DataField = "FeeAmount"
        Me.txtRegistrationMaterials.Height = 0.15625!
        Me.txtRegistrationMaterials.Left = 1.625!
        Me.txtRegistrationMaterials.Name = "txtRegistrationMaterials"
        Me.txtRegistrationMaterials.OutputFormat = resources.GetString("txtRegistrationMaterials.OutputFormat")
        Me.txtRegistrationMaterials.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtRegistrationMaterials.Tag = ""
        Me.txtRegistrationMaterials.Text = "FeeAmount"
        Me.txtRegistrationMaterials.Top = 1.313!
        Me.txtRegistrationMaterials.Width = 1.09375!
        '
        'lblPaidByAgency
        '
        Me.lblPaidByAgency.Height = 0.1770833!
        Me.lblPaidByAgency.HyperLink = Nothing
        Me.lblPaidByAgency.Left = 4.947917!
        Me.lblPaidByAgency.Name = "lblPaidByAgency"
        Me.lblPaidByAgency.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblPaidByAgency.Tag = ""
        Me.lblPaidByAgency.Text = "Paid By Agency"
        Me.lblPaidByAgency.Top = 1.313!
        Me.lblPaidByAgency.Width = 1.010417!
        '
        'lblPaidByParent
        '
        Me.lblPaidByParent.Height = 0.1770833!
        Me.lblPaidByParent.HyperLink = Nothing
        Me.lblPaidByParent.Left = 6.406001!
        Me.lblPaidByParent.Name = "lblPaidByParent"
        Me.lblPaidByParent.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblPaidByParent.Tag = ""
        Me.lblPaidByParent.Text = "Paid By Parent"
        Me.lblPaidByParent.Top = 1.31325!
        Me.lblPaidByParent.Width = 0.96875!
        '
        'Line225
        '
        Me.Line225.Height = 0!
        Me.Line225.Left = 1.625!
        Me.Line225.LineWeight = 0!
        Me.Line225.Name = "Line225"
        Me.Line225.Tag = ""
        Me.Line225.Top = 1.479667!
        Me.Line225.Width = 1.104167!
        Me.Line225.X1 = 1.625!
        Me.Line225.X2 = 2.729167!
        Me.Line225.Y1 = 1.479667!
        Me.Line225.Y2 = 1.479667!
        '
        'Label288
        '
        Me.Label288.Height = 0.1770833!
        Me.Label288.HyperLink = Nothing
        Me.Label288.Left = 2.833333!
        Me.Label288.Name = "Label288"
        Me.Label288.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label288.Tag = ""
        Me.Label288.Text = "Fee Date"
        Me.Label288.Top = 1.313!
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
        Me.txtFeeDate.Top = 1.313!
        Me.txtFeeDate.Width = 1.09375!
        '
        'Line290
        '
        Me.Line290.Height = 0!
        Me.Line290.Left = 3.458333!
        Me.Line290.LineWeight = 0!
        Me.Line290.Name = "Line290"
        Me.Line290.Tag = ""
        Me.Line290.Top = 1.479667!
        Me.Line290.Width = 1.104167!
        Me.Line290.X1 = 3.458333!
        Me.Line290.X2 = 4.5625!
        Me.Line290.Y1 = 1.479667!
        Me.Line290.Y2 = 1.479667!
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
        Me.chkPaidByAgency.Top = 1.32325!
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
        Me.chkPaidByParent.Top = 1.32325!
        Me.chkPaidByParent.Width = 0.2810001!
        '
        'subText
        '
        Me.subText.CloseBorder = False
        Me.subText.Height = 0.2076389!
        Me.subText.Left = 0!
        Me.subText.Name = "subText"
        Me.subText.Report = Nothing
        Me.subText.ReportName = "CertificateReport_Text"
        Me.subText.Top = 1.897!
        Me.subText.Width = 7.989583!
        '
        'SpecialistLastNameSortHeader
        '
        Me.SpecialistLastNameSortHeader.DataField = "SpecialistLastNameSort"
        Me.SpecialistLastNameSortHeader.Height = 0!
        Me.SpecialistLastNameSortHeader.Name = "SpecialistLastNameSortHeader"
        '
        'SpecialistLastNameSortFooter
        '
        Me.SpecialistLastNameSortFooter.Height = 0!
        Me.SpecialistLastNameSortFooter.Name = "SpecialistLastNameSortFooter"
        Me.SpecialistLastNameSortFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'SpecialistFirstNameSortHeader
        '
        Me.SpecialistFirstNameSortHeader.DataField = "SpecialistFirstNameSort"
        Me.SpecialistFirstNameSortHeader.Height = 0!
        Me.SpecialistFirstNameSortHeader.Name = "SpecialistFirstNameSortHeader"
        '
        'SpecialistFirstNameSortFooter
        '
        Me.SpecialistFirstNameSortFooter.Height = 0!
        Me.SpecialistFirstNameSortFooter.Name = "SpecialistFirstNameSortFooter"
        '
        'ParentLastNameSortHeader
        '
        Me.ParentLastNameSortHeader.DataField = "ParentLastNameSort"
        Me.ParentLastNameSortHeader.Height = 0!
        Me.ParentLastNameSortHeader.Name = "ParentLastNameSortHeader"
        '
        'ParentLastNameSortFooter
        '
        Me.ParentLastNameSortFooter.Height = 0!
        Me.ParentLastNameSortFooter.Name = "ParentLastNameSortFooter"
        '
        'ParentFirstNameSortHeader
        '
        Me.ParentFirstNameSortHeader.DataField = "ParentFirstNameSort"
        Me.ParentFirstNameSortHeader.Height = 0!
        Me.ParentFirstNameSortHeader.Name = "ParentFirstNameSortHeader"
        '
        'ParentFirstNameSortFooter
        '
        Me.ParentFirstNameSortFooter.Height = 0!
        Me.ParentFirstNameSortFooter.Name = "ParentFirstNameSortFooter"
        '
        'ProviderPayeeNameHeader
        '
        Me.ProviderPayeeNameHeader.DataField = "ProviderPayeeName"
        Me.ProviderPayeeNameHeader.Height = 0!
        Me.ProviderPayeeNameHeader.Name = "ProviderPayeeNameHeader"
        '
        'ProviderPayeeNameFooter
        '
        Me.ProviderPayeeNameFooter.Height = 0!
        Me.ProviderPayeeNameFooter.Name = "ProviderPayeeNameFooter"
        '
        'LastNameHeader
        '
        Me.LastNameHeader.DataField = "LastName"
        Me.LastNameHeader.Height = 0!
        Me.LastNameHeader.Name = "LastNameHeader"
        '
        'LastNameFooter
        '
        Me.LastNameFooter.Height = 0!
        Me.LastNameFooter.Name = "LastNameFooter"
        '
        'FirstNameHeader
        '
        Me.FirstNameHeader.DataField = "FirstName"
        Me.FirstNameHeader.Height = 0!
        Me.FirstNameHeader.Name = "FirstNameHeader"
        '
        'FirstNameFooter
        '
        Me.FirstNameFooter.Height = 0!
        Me.FirstNameFooter.Name = "FirstNameFooter"
        '
        'GroupIDHeader
        '
        Me.GroupIDHeader.DataField = "GroupID"
        Me.GroupIDHeader.Height = 0!
        Me.GroupIDHeader.Name = "GroupIDHeader"
        '
        'GroupIDFooter
        '
        Me.GroupIDFooter.Height = 0!
        Me.GroupIDFooter.Name = "GroupIDFooter"
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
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
        'CertificateFamilyReport_DradaBex
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCertificate_Family_DradaBex]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(CType(Me.PageHeader, GrapeCity.ActiveReports.SectionReportModel.Section))
        Me.Sections.Add(CType(Me.SpecialistLastNameSortHeader, GrapeCity.ActiveReports.SectionReportModel.Section))
        Me.Sections.Add(CType(Me.SpecialistFirstNameSortHeader, GrapeCity.ActiveReports.SectionReportModel.Section))
        Me.Sections.Add(CType(Me.ParentLastNameSortHeader, GrapeCity.ActiveReports.SectionReportModel.Section))
        Me.Sections.Add(CType(Me.ParentFirstNameSortHeader, GrapeCity.ActiveReports.SectionReportModel.Section))
        Me.Sections.Add(CType(Me.ProviderPayeeNameHeader, GrapeCity.ActiveReports.SectionReportModel.Section))
        Me.Sections.Add(CType(Me.LastNameHeader, GrapeCity.ActiveReports.SectionReportModel.Section))
        Me.Sections.Add(CType(Me.FirstNameHeader, GrapeCity.ActiveReports.SectionReportModel.Section))
        Me.Sections.Add(CType(Me.GroupIDHeader, GrapeCity.ActiveReports.SectionReportModel.Section))
        Me.Sections.Add(CType(Me.ProviderIDHeader, GrapeCity.ActiveReports.SectionReportModel.Section))
        Me.Sections.Add(CType(Me.ProgramNameHeader, GrapeCity.ActiveReports.SectionReportModel.Section))
        Me.Sections.Add(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section))
        Me.Sections.Add(CType(Me.ProgramNameFooter, GrapeCity.ActiveReports.SectionReportModel.Section))
        Me.Sections.Add(CType(Me.ProviderIDFooter, GrapeCity.ActiveReports.SectionReportModel.Section))
        Me.Sections.Add(CType(Me.GroupIDFooter, GrapeCity.ActiveReports.SectionReportModel.Section))
        Me.Sections.Add(CType(Me.FirstNameFooter, GrapeCity.ActiveReports.SectionReportModel.Section))
        Me.Sections.Add(CType(Me.LastNameFooter, GrapeCity.ActiveReports.SectionReportModel.Section))
        Me.Sections.Add(CType(Me.ProviderPayeeNameFooter, GrapeCity.ActiveReports.SectionReportModel.Section))
        Me.Sections.Add(CType(Me.ParentFirstNameSortFooter, GrapeCity.ActiveReports.SectionReportModel.Section))
        Me.Sections.Add(CType(Me.ParentLastNameSortFooter, GrapeCity.ActiveReports.SectionReportModel.Section))
        Me.Sections.Add(CType(Me.SpecialistFirstNameSortFooter, GrapeCity.ActiveReports.SectionReportModel.Section))
        Me.Sections.Add(CType(Me.SpecialistLastNameSortFooter, GrapeCity.ActiveReports.SectionReportModel.Section))
        Me.Sections.Add(CType(Me.PageFooter, GrapeCity.ActiveReports.SectionReportModel.Section))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading" &
            "2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtNoDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtREgWeekDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularStartTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtREgRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegFullTimeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegPartTimeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegVariable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationWeekDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationStartTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacFullTimeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacPartTimeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacVariable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegFullTimeCoPay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegPartTimeCoPay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacFullTimeCoPay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacPartTimeCoPay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegPayActualEnrolled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacPayActualEnrolled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularVacationID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCSZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhoneExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCertificate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAgreement, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label414, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label415, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label416, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label417, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label418, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label419, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label420, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label421, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label430, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label352, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label353, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label354, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label357, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label358, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label359, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label322, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FeeRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPayActualEnrolled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRateTypeCodes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRegularWeeklyTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVacationWeeklyTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationSum, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegistrationMaterials, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPaidByAgency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPaidByParent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPaidByAgency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPaidByParent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class

Partial Public Class CertificateFamilyAllChildrenReport_DradaBex
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CertificateFamilyAllChildrenReport_DradaBex))
        Me.Label414.Name = "Label414"
        Me.Label414.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label414.Tag = "DetachedLabel"
        Me.Label414.Text = " PT"
        Me.Label414.Top = 0.7183337!
        Me.Label414.Width = 0.375!
        '
        'Label415
        '
        Me.Label415.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label415.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label415.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label415.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label415.Height = 0.3544444!
        Me.Label415.HyperLink = Nothing
        Me.Label415.Left = 4.78125!
        Me.Label415.Name = "Label415"
        Me.Label415.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label415.Tag = "DetachedLabel"
        Me.Label415.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Days"
        Me.Label415.Top = 0.5513887!
        Me.Label415.Width = 0.2909722!
        '
        'Label416
        '
        Me.Label416.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label416.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label416.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label416.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label416.Height = 0.1676389!
        Me.Label416.HyperLink = Nothing
        Me.Label416.Left = 5.072917!
        Me.Label416.Name = "Label416"
        Me.Label416.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label416.Tag = "DetachedLabel"
        Me.Label416.Text = "Vacation Hours"
        Me.Label416.Top = 0.5506937!
        Me.Label416.Width = 1.34375!
        '
        'Label417
        '
        Me.Label417.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label417.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label417.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label417.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label417.Height = 0.1876668!
        Me.Label417.HyperLink = Nothing
        Me.Label417.Left = 6.072917!
        Me.Label417.Name = "Label417"
        Me.Label417.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label417.Tag = "DetachedLabel"
        Me.Label417.Text = "Total"
        Me.Label417.Top = 0.7183337!
        Me.Label417.Width = 0.3423611!
        '
        'Label418
        '
        Me.Label418.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label418.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label418.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label418.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label418.Height = 0.3551389!
        Me.Label418.HyperLink = Nothing
        Me.Label418.Left = 4.458333!
        Me.Label418.Name = "Label418"
        Me.Label418.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label418.Tag = "DetachedLabel"
        Me.Label418.Text = "Rate Type*"
        Me.Label418.Top = 0.5506937!
        Me.Label418.Width = 0.3229165!
        '
        'Label419
        '
        Me.Label419.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label419.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label419.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label419.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label419.Height = 0.1876668!
        Me.Label419.HyperLink = Nothing
        Me.Label419.Left = 6.416667!
        Me.Label419.Name = "Label419"
        Me.Label419.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label419.Tag = "DetachedLabel"
        Me.Label419.Text = " FT"
        Me.Label419.Top = 0.7183337!
        Me.Label419.Width = 0.375!
        '
        'Label420
        '
        Me.Label420.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label420.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label420.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label420.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label420.Height = 0.1876668!
        Me.Label420.HyperLink = Nothing
        Me.Label420.Left = 5.072917!
        Me.Label420.Name = "Label420"
        Me.Label420.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label420.Tag = "DetachedLabel"
        Me.Label420.Text = "Start"
        Me.Label420.Top = 0.7183337!
        Me.Label420.Width = 0.5!
        '
        'Label421
        '
        Me.Label421.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label421.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label421.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label421.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label421.Height = 0.1876668!
        Me.Label421.HyperLink = Nothing
        Me.Label421.Left = 5.572917!
        Me.Label421.Name = "Label421"
        Me.Label421.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label421.Tag = "DetachedLabel"
        Me.Label421.Text = "Stop"
        Me.Label421.Top = 0.7183337!
        Me.Label421.Width = 0.5!
        '
        'Label430
        '
        Me.Label430.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label430.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label430.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label430.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label430.Height = 0.3544444!
        Me.Label430.HyperLink = Nothing
        Me.Label430.Left = 4.208333!
        Me.Label430.Name = "Label430"
        Me.Label430.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label430.Tag = ""
        Me.Label430.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Var"
        Me.Label430.Top = 0.5506937!
        Me.Label430.Width = 0.25!
        '
        'Label352
        '
        Me.Label352.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label352.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label352.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label352.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label352.Height = 0.1663333!
        Me.Label352.HyperLink = Nothing
        Me.Label352.Left = 3.166667!
        Me.Label352.Name = "Label352"
        Me.Label352.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label352.Tag = "DetachedLabel"
        Me.Label352.Text = " $ Co-Pay"
        Me.Label352.Top = 0.5519997!
        Me.Label352.Width = 0.8333333!
        '
        'Label353
        '
        Me.Label353.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label353.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label353.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label353.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label353.Height = 0.1876668!
        Me.Label353.HyperLink = Nothing
        Me.Label353.Left = 3.583333!
        Me.Label353.Name = "Label353"
        Me.Label353.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label353.Tag = "DetachedLabel"
        Me.Label353.Text = " PT"
        Me.Label353.Top = 0.7183337!
        Me.Label353.Width = 0.4166667!
        '
        'Label354
        '
        Me.Label354.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label354.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label354.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label354.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label354.Height = 0.1876668!
        Me.Label354.HyperLink = Nothing
        Me.Label354.Left = 3.166667!
        Me.Label354.Name = "Label354"
        Me.Label354.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label354.Tag = "DetachedLabel"
        Me.Label354.Text = " FT"
        Me.Label354.Top = 0.7183337!
        Me.Label354.Width = 0.4166667!
        '
        'Label357
        '
        Me.Label357.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label357.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label357.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label357.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label357.Height = 0.1676389!
        Me.Label357.HyperLink = Nothing
        Me.Label357.Left = 7.166667!
        Me.Label357.Name = "Label357"
        Me.Label357.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label357.Tag = "DetachedLabel"
        Me.Label357.Text = " $ Co-Pay"
        Me.Label357.Top = 0.5499999!
        Me.Label357.Width = 0.8333333!
        '
        'Label358
        '
        Me.Label358.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label358.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label358.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label358.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label358.Height = 0.1876668!
        Me.Label358.HyperLink = Nothing
        Me.Label358.Left = 7.583333!
        Me.Label358.Name = "Label358"
        Me.Label358.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label358.Tag = "DetachedLabel"
        Me.Label358.Text = " PT"
        Me.Label358.Top = 0.7183337!
        Me.Label358.Width = 0.4166667!
        '
        'Label359
        '
        Me.Label359.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label359.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label359.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label359.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label359.Height = 0.1876668!
        Me.Label359.HyperLink = Nothing
        Me.Label359.Left = 7.166667!
        Me.Label359.Name = "Label359"
        Me.Label359.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label359.Tag = "DetachedLabel"
        Me.Label359.Text = " FT"
        Me.Label359.Top = 0.7183337!
        Me.Label359.Width = 0.4166667!
        '
        'Label368
        '
        Me.Label368.Height = 0.1666667!
        Me.Label368.HyperLink = Nothing
        Me.Label368.Left = 0.04166668!
        Me.Label368.Name = "Label368"
        Me.Label368.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label368.Tag = ""
        Me.Label368.Text = "**"
        Me.Label368.Top = 0.7183337!
        Me.Label368.Width = 0.1458333!
        '
        'Label322
        '
        Me.Label322.Height = 0.1666667!
        Me.Label322.HyperLink = Nothing
        Me.Label322.Left = 4.041667!
        Me.Label322.Name = "Label322"
        Me.Label322.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label322.Tag = ""
        Me.Label322.Text = "**"
        Me.Label322.Top = 0.7183337!
        Me.Label322.Width = 0.1458333!
        '
        'GroupIDFooter
        '
        Me.GroupIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblRegularWeeklyTotal, Me.lblRateTypeCodes, Me.Line369, Me.lblPayActualEnrolled, Me.txtRegularSum, Me.lblVacationWeeklyTotal, Me.txtVacationSum, Me.Label242, Me.txtProviderPayeeName, Me.txtMemo, Me.txtMemoOverRMR, Me.Label175, Me.txtProviderAddress, Me.Label178, Me.txtProviderID, Me.Line180, Me.Line182, Me.Label206, Me.Label213, Me.Label215, Me.Label216, Me.txtProviderType, Me.Line220, Me.Line241, Me.txtProviderTypeID, Me.txtProviderPayeeNameLabel, Me.chkAboveRMR, Me.chkNonZeroCoPay, Me.chkSiblingDiscount, Me.Label197, Me.txtRegistrationMaterials, Me.lblPaidByAgency, Me.lblPaidByParent, Me.Line225, Me.Label288, Me.txtFeeDate, Me.Line290, Me.chkPaidByAgency, Me.chkPaidByParent, Me.subText, Me.txtRegularVacationID})
        Me.GroupIDFooter.Height = 2.104639!
        Me.GroupIDFooter.Name = "GroupIDFooter"
        Me.GroupIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0.0!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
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
        'CertificateFamilyAllChildrenReport_DradaBex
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
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.SpecialistLastNameSortHeader)
        Me.Sections.Add(Me.SpecialistFirstNameSortHeader)
        Me.Sections.Add(Me.ParentLastNameSortHeader)
        Me.Sections.Add(Me.ParentFirstNameSortHeader)
        Me.Sections.Add(Me.ProviderPayeeNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ProgramNameHeader)
        Me.Sections.Add(Me.GroupIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupIDFooter)
        Me.Sections.Add(Me.ProgramNameFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderPayeeNameFooter)
        Me.Sections.Add(Me.ParentFirstNameSortFooter)
        Me.Sections.Add(Me.ParentLastNameSortFooter)
        Me.Sections.Add(Me.SpecialistFirstNameSortFooter)
        Me.Sections.Add(Me.SpecialistLastNameSortFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: " &
                "10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2",
                    "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtNoDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegPayActualEnrolled, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress1, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildDOB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAge, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class

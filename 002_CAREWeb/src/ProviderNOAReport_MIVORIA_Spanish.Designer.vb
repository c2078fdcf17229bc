Partial Class ProviderNOAReport_MIVORIA_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ProviderNOAReport_MIVORIA_Spanish))
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label142 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ScheduleStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label141 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label148 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label151 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFTRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFT = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPTRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPT = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtVacRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblVFT = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtVacPTRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblVPT = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lnRates = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lnVRates = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblStartTime = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblStopTime = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDayOfWeek = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVStartTime = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVStopTime = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVDayOfWeek = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFixedFees = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lnFixedFees = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblFixedFeeDescription = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFixedFeeDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFixedFeeType = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFixedFeeAmount = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNoFixedFees_Header = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtContractingTech = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label233 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtScheduleID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label115 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label121 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSecondaryFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label235 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtLogoFile = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtRegularStartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegularWeekDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegularStopTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationStartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationWeekDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationStopTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFeeDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFeeDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFeeAmount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFixedFeeType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.txtCreationDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label107 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCurrentDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label168 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label169 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFooterAgency1_Location = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency1_Telephone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency1_Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency1_Website = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency2_Location = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency2_TelephoneFax = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency2_Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Footer1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.rptProviderNOA_subOtherRates = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Label225 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line226 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label227 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label228 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label229 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line230 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label231 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label232 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Footer2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtNoFixedFees_Footer = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegWeeklyHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label172 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtVacWeeklyHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label174 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFeeTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFeeTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Footer3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtNotes = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label234 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line235 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupHeader4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtRegRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblRegularSchedule = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVacationSchedule = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblRegularRates = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVacationRates = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScheduleStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFTRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPTRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVFT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacPTRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVPT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblStopTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDayOfWeek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVStopTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVDayOfWeek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFixedFees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFixedFeeDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFixedFeeDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFixedFeeType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFixedFeeAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoFixedFees_Header, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContractingTech, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduleID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSecondaryFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label235, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogoFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularWeekDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularStopTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationWeekDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationStopTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFixedFeeType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCreationDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurrentDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency1_Location, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency1_Telephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency1_Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency1_Website, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency2_Location, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency2_TelephoneFax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency2_Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoFixedFees_Footer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegWeeklyHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacWeeklyHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFeeTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRegularSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVacationSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRegularRates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVacationRates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader1
        '
        Me.PageHeader1.Height = 0!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'Label8
        '
        Me.Label8.Height = 0.7083333!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "background-color: White; color: Navy; font-family: Times New Roman; font-size: 20" &
    "pt; font-style: italic; font-weight: bold; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Aprobación" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Notificación al Proveedo" &
    "r"
        Me.Label8.Top = 1.271333!
        Me.Label8.Width = 3.708333!
        '
        'Line11
        '
        Me.Line11.Height = 0!
        Me.Line11.Left = 0!
        Me.Line11.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Line11.LineWeight = 2.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 1.188!
        Me.Line11.Width = 8.0!
        Me.Line11.X1 = 0!
        Me.Line11.X2 = 8.0!
        Me.Line11.Y1 = 1.188!
        Me.Line11.Y2 = 1.188!
        '
        'ChildName
        '
        Me.ChildName.DataField = "ChildName"
        Me.ChildName.Height = 0.1666667!
        Me.ChildName.Left = 5.625!
        Me.ChildName.Name = "ChildName"
        Me.ChildName.Style = "color: Black; font-weight: bold; text-align: left; white-space: nowrap"
        Me.ChildName.Tag = ""
        Me.ChildName.Text = "ChildName"
        Me.ChildName.Top = 2.188!
        Me.ChildName.Width = 2.333333!
        '
        'Label142
        '
        Me.Label142.Height = 0.1875!
        Me.Label142.HyperLink = Nothing
        Me.Label142.Left = 4.583333!
        Me.Label142.Name = "Label142"
        Me.Label142.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label142.Tag = ""
        Me.Label142.Text = "Niño:"
        Me.Label142.Top = 2.188!
        Me.Label142.Width = 1.0!
        '
        'ScheduleStart
        '
        Me.ScheduleStart.DataField = "StartDate"
        Me.ScheduleStart.Height = 0.1666667!
        Me.ScheduleStart.Left = 5.625!
        Me.ScheduleStart.Name = "ScheduleStart"
        Me.ScheduleStart.OutputFormat = resources.GetString("ScheduleStart.OutputFormat")
        Me.ScheduleStart.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.ScheduleStart.Tag = ""
        Me.ScheduleStart.Text = "StartDate"
        Me.ScheduleStart.Top = 2.938!
        Me.ScheduleStart.Width = 0.9166667!
        '
        'Label71
        '
        Me.Label71.Height = 0.1875!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 4.583333!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label71.Tag = ""
        Me.Label71.Text = "Comenzando el:"
        Me.Label71.Top = 2.938!
        Me.Label71.Width = 0.9895833!
        '
        'ProviderName
        '
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.15625!
        Me.ProviderName.Left = 0.08333334!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.ProviderName.Tag = ""
        Me.ProviderName.Text = "ProviderName"
        Me.ProviderName.Top = 2.104666!
        Me.ProviderName.Width = 2.833333!
        '
        'Address
        '
        Me.Address.DataField = "ProviderAddress"
        Me.Address.Height = 0.1666667!
        Me.Address.Left = 0.08333334!
        Me.Address.Name = "Address"
        Me.Address.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Address.Tag = ""
        Me.Address.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2]"
        Me.Address.Top = 2.313!
        Me.Address.Width = 2.833333!
        '
        'txtCityStateZip
        '
        Me.txtCityStateZip.DataField = "ProviderCityStateZip"
        Me.txtCityStateZip.Height = 0.1666667!
        Me.txtCityStateZip.Left = 0.08333334!
        Me.txtCityStateZip.Name = "txtCityStateZip"
        Me.txtCityStateZip.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtCityStateZip.Tag = ""
        Me.txtCityStateZip.Text = "=FixCityStateZip([ProviderCity],[ProviderState],[ProviderZipCode])"
        Me.txtCityStateZip.Top = 2.521333!
        Me.txtCityStateZip.Width = 2.833333!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 5.625!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "color: Black; font-weight: normal; text-align: left; white-space: nowrap; ddo-cha" &
    "r-set: 1"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 2.438!
        Me.txtFamilyName.Width = 2.333333!
        '
        'Label141
        '
        Me.Label141.Height = 0.1875!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 4.583333!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label141.Tag = ""
        Me.Label141.Text = "Padre A:"
        Me.Label141.Top = 2.438!
        Me.Label141.Width = 1.0!
        '
        'Label68
        '
        Me.Label68.Height = 0.2083333!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 4.583333!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.Label68.Tag = ""
        Me.Label68.Text = "El cuidado de niños ha sido aprobado para:"
        Me.Label68.Top = 1.938!
        Me.Label68.Width = 3.375!
        '
        'Label148
        '
        Me.Label148.Height = 0.3645833!
        Me.Label148.HyperLink = Nothing
        Me.Label148.Left = 0.08333334!
        Me.Label148.Name = "Label148"
        Me.Label148.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label148.Tag = ""
        Me.Label148.Text = "Al aceptar esta notificación, el proveedor certifica que la cuota dada en acuerdo," &
    " no excede la cuota que usted cobraría a familias no subsidiadas por el mismo ho" &
    "rario de cuidado."
        Me.Label148.Top = 3.146333!
        Me.Label148.Width = 7.375!
        '
        'txtProviderType
        '
        Me.txtProviderType.DataField = "ProviderType"
        Me.txtProviderType.Height = 0.1666667!
        Me.txtProviderType.Left = 5.625!
        Me.txtProviderType.Name = "txtProviderType"
        Me.txtProviderType.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProviderType.Tag = ""
        Me.txtProviderType.Text = "ProviderType"
        Me.txtProviderType.Top = 1.438!
        Me.txtProviderType.Width = 2.375!
        '
        'Label151
        '
        Me.Label151.Height = 0.15625!
        Me.Label151.HyperLink = Nothing
        Me.Label151.Left = 4.625!
        Me.Label151.Name = "Label151"
        Me.Label151.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right"
        Me.Label151.Tag = ""
        Me.Label151.Text = "Tipo de Proveedor:"
        Me.Label151.Top = 1.438!
        Me.Label151.Width = 0.9583333!
        '
        'txtFTRate
        '
        Me.txtFTRate.DataField = "RegFullTimeRate"
        Me.txtFTRate.Height = 0.1666667!
        Me.txtFTRate.Left = 0.375!
        Me.txtFTRate.Name = "txtFTRate"
        Me.txtFTRate.OutputFormat = resources.GetString("txtFTRate.OutputFormat")
        Me.txtFTRate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set" &
    ": 1"
        Me.txtFTRate.Tag = ""
        Me.txtFTRate.Text = "RegFullTimeRate"
        Me.txtFTRate.Top = 3.771333!
        Me.txtFTRate.Width = 0.5416667!
        '
        'lblFT
        '
        Me.lblFT.Height = 0.1666667!
        Me.lblFT.HyperLink = Nothing
        Me.lblFT.Left = 0.04166668!
        Me.lblFT.Name = "lblFT"
        Me.lblFT.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; font" &
    "-weight: bold; text-align: left"
        Me.lblFT.Tag = ""
        Me.lblFT.Text = "TC:"
        Me.lblFT.Top = 3.771333!
        Me.lblFT.Width = 0.2916667!
        '
        'txtPTRate
        '
        Me.txtPTRate.DataField = "RegPartTimeRate"
        Me.txtPTRate.Height = 0.1666667!
        Me.txtPTRate.Left = 1.541667!
        Me.txtPTRate.Name = "txtPTRate"
        Me.txtPTRate.OutputFormat = resources.GetString("txtPTRate.OutputFormat")
        Me.txtPTRate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set" &
    ": 1"
        Me.txtPTRate.Tag = ""
        Me.txtPTRate.Text = "RegPartTimeRate"
        Me.txtPTRate.Top = 3.771333!
        Me.txtPTRate.Width = 0.5416667!
        '
        'lblPT
        '
        Me.lblPT.Height = 0.1666667!
        Me.lblPT.HyperLink = Nothing
        Me.lblPT.Left = 1.25!
        Me.lblPT.Name = "lblPT"
        Me.lblPT.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; font" &
    "-weight: bold; text-align: left"
        Me.lblPT.Tag = ""
        Me.lblPT.Text = "TP:"
        Me.lblPT.Top = 3.771333!
        Me.lblPT.Width = 0.25!
        '
        'txtVacRate
        '
        Me.txtVacRate.DataField = "VacFullTimeRate"
        Me.txtVacRate.Height = 0.1666667!
        Me.txtVacRate.Left = 2.75!
        Me.txtVacRate.Name = "txtVacRate"
        Me.txtVacRate.OutputFormat = resources.GetString("txtVacRate.OutputFormat")
        Me.txtVacRate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set" &
    ": 1"
        Me.txtVacRate.Tag = ""
        Me.txtVacRate.Text = "VacFullTimeRate"
        Me.txtVacRate.Top = 3.771333!
        Me.txtVacRate.Width = 0.5409721!
        '
        'lblVFT
        '
        Me.lblVFT.Height = 0.1666667!
        Me.lblVFT.HyperLink = Nothing
        Me.lblVFT.Left = 2.458333!
        Me.lblVFT.Name = "lblVFT"
        Me.lblVFT.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; font" &
    "-weight: bold; text-align: left"
        Me.lblVFT.Tag = ""
        Me.lblVFT.Text = "TC:"
        Me.lblVFT.Top = 3.771333!
        Me.lblVFT.Width = 0.2916667!
        '
        'txtVacPTRate
        '
        Me.txtVacPTRate.DataField = "VacPartTimeRate"
        Me.txtVacPTRate.Height = 0.1666667!
        Me.txtVacPTRate.Left = 3.958333!
        Me.txtVacPTRate.Name = "txtVacPTRate"
        Me.txtVacPTRate.OutputFormat = resources.GetString("txtVacPTRate.OutputFormat")
        Me.txtVacPTRate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set" &
    ": 1"
        Me.txtVacPTRate.Tag = ""
        Me.txtVacPTRate.Text = "VacPartTimeRate"
        Me.txtVacPTRate.Top = 3.771333!
        Me.txtVacPTRate.Width = 0.5409721!
        '
        'lblVPT
        '
        Me.lblVPT.Height = 0.1666667!
        Me.lblVPT.HyperLink = Nothing
        Me.lblVPT.Left = 3.666667!
        Me.lblVPT.Name = "lblVPT"
        Me.lblVPT.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; font" &
    "-weight: bold; text-align: left"
        Me.lblVPT.Tag = ""
        Me.lblVPT.Text = "TP:"
        Me.lblVPT.Top = 3.771333!
        Me.lblVPT.Width = 0.25!
        '
        'lnRates
        '
        Me.lnRates.Height = 0!
        Me.lnRates.Left = 0!
        Me.lnRates.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lnRates.LineWeight = 2.0!
        Me.lnRates.Name = "lnRates"
        Me.lnRates.Tag = ""
        Me.lnRates.Top = 3.938001!
        Me.lnRates.Width = 2.1875!
        Me.lnRates.X1 = 0!
        Me.lnRates.X2 = 2.1875!
        Me.lnRates.Y1 = 3.938001!
        Me.lnRates.Y2 = 3.938001!
        '
        'lnVRates
        '
        Me.lnVRates.Height = 0!
        Me.lnVRates.Left = 2.40625!
        Me.lnVRates.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lnVRates.LineWeight = 2.0!
        Me.lnVRates.Name = "lnVRates"
        Me.lnVRates.Tag = ""
        Me.lnVRates.Top = 3.938001!
        Me.lnVRates.Width = 2.197917!
        Me.lnVRates.X1 = 2.40625!
        Me.lnVRates.X2 = 4.604167!
        Me.lnVRates.Y1 = 3.938001!
        Me.lnVRates.Y2 = 3.938001!
        '
        'lblStartTime
        '
        Me.lblStartTime.Height = 0.15625!
        Me.lblStartTime.HyperLink = Nothing
        Me.lblStartTime.Left = 0.875!
        Me.lblStartTime.Name = "lblStartTime"
        Me.lblStartTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
        Me.lblStartTime.Tag = ""
        Me.lblStartTime.Text = "Entrada"
        Me.lblStartTime.Top = 3.979668!
        Me.lblStartTime.Width = 0.6354167!
        '
        'lblStopTime
        '
        Me.lblStopTime.Height = 0.15625!
        Me.lblStopTime.HyperLink = Nothing
        Me.lblStopTime.Left = 1.5!
        Me.lblStopTime.Name = "lblStopTime"
        Me.lblStopTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set" &
    ": 1"
        Me.lblStopTime.Tag = ""
        Me.lblStopTime.Text = "Salida"
        Me.lblStopTime.Top = 3.979668!
        Me.lblStopTime.Width = 0.6666667!
        '
        'lblDayOfWeek
        '
        Me.lblDayOfWeek.Height = 0.15625!
        Me.lblDayOfWeek.HyperLink = Nothing
        Me.lblDayOfWeek.Left = 0.04166668!
        Me.lblDayOfWeek.Name = "lblDayOfWeek"
        Me.lblDayOfWeek.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblDayOfWeek.Tag = ""
        Me.lblDayOfWeek.Text = "Día de la Semana"
        Me.lblDayOfWeek.Top = 3.979668!
        Me.lblDayOfWeek.Width = 1.0!
        '
        'lblVStartTime
        '
        Me.lblVStartTime.Height = 0.15625!
        Me.lblVStartTime.HyperLink = Nothing
        Me.lblVStartTime.Left = 3.291667!
        Me.lblVStartTime.Name = "lblVStartTime"
        Me.lblVStartTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
        Me.lblVStartTime.Tag = ""
        Me.lblVStartTime.Text = "Entrada"
        Me.lblVStartTime.Top = 3.979668!
        Me.lblVStartTime.Width = 0.6354167!
        '
        'lblVStopTime
        '
        Me.lblVStopTime.Height = 0.15625!
        Me.lblVStopTime.HyperLink = Nothing
        Me.lblVStopTime.Left = 3.916667!
        Me.lblVStopTime.Name = "lblVStopTime"
        Me.lblVStopTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
        Me.lblVStopTime.Tag = ""
        Me.lblVStopTime.Text = "Salida"
        Me.lblVStopTime.Top = 3.979668!
        Me.lblVStopTime.Width = 0.6666667!
        '
        'lblVDayOfWeek
        '
        Me.lblVDayOfWeek.Height = 0.15625!
        Me.lblVDayOfWeek.HyperLink = Nothing
        Me.lblVDayOfWeek.Left = 2.458333!
        Me.lblVDayOfWeek.Name = "lblVDayOfWeek"
        Me.lblVDayOfWeek.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblVDayOfWeek.Tag = ""
        Me.lblVDayOfWeek.Text = "Día de la Semana"
        Me.lblVDayOfWeek.Top = 3.979668!
        Me.lblVDayOfWeek.Width = 1.0!
        '
        'lblFixedFees
        '
        Me.lblFixedFees.Height = 0.2083333!
        Me.lblFixedFees.HyperLink = Nothing
        Me.lblFixedFees.Left = 4.833333!
        Me.lblFixedFees.Name = "lblFixedFees"
        Me.lblFixedFees.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.lblFixedFees.Tag = ""
        Me.lblFixedFees.Text = "Rígidas Cuotas"
        Me.lblFixedFees.Top = 3.729666!
        Me.lblFixedFees.Width = 2.416667!
        '
        'lnFixedFees
        '
        Me.lnFixedFees.Height = 0!
        Me.lnFixedFees.Left = 4.791667!
        Me.lnFixedFees.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lnFixedFees.LineWeight = 2.0!
        Me.lnFixedFees.Name = "lnFixedFees"
        Me.lnFixedFees.Tag = ""
        Me.lnFixedFees.Top = 3.938001!
        Me.lnFixedFees.Width = 3.177083!
        Me.lnFixedFees.X1 = 4.791667!
        Me.lnFixedFees.X2 = 7.96875!
        Me.lnFixedFees.Y1 = 3.938001!
        Me.lnFixedFees.Y2 = 3.938001!
        '
        'lblFixedFeeDescription
        '
        Me.lblFixedFeeDescription.Height = 0.15625!
        Me.lblFixedFeeDescription.HyperLink = Nothing
        Me.lblFixedFeeDescription.Left = 5.416667!
        Me.lblFixedFeeDescription.Name = "lblFixedFeeDescription"
        Me.lblFixedFeeDescription.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.lblFixedFeeDescription.Tag = ""
        Me.lblFixedFeeDescription.Text = "Descripción"
        Me.lblFixedFeeDescription.Top = 3.979668!
        Me.lblFixedFeeDescription.Width = 1.25!
        '
        'lblFixedFeeDate
        '
        Me.lblFixedFeeDate.Height = 0.15625!
        Me.lblFixedFeeDate.HyperLink = Nothing
        Me.lblFixedFeeDate.Left = 6.708333!
        Me.lblFixedFeeDate.Name = "lblFixedFeeDate"
        Me.lblFixedFeeDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblFixedFeeDate.Tag = ""
        Me.lblFixedFeeDate.Text = " Fecha"
        Me.lblFixedFeeDate.Top = 3.979668!
        Me.lblFixedFeeDate.Width = 0.625!
        '
        'lblFixedFeeType
        '
        Me.lblFixedFeeType.Height = 0.15625!
        Me.lblFixedFeeType.HyperLink = Nothing
        Me.lblFixedFeeType.Left = 4.885417!
        Me.lblFixedFeeType.Name = "lblFixedFeeType"
        Me.lblFixedFeeType.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblFixedFeeType.Tag = ""
        Me.lblFixedFeeType.Text = "Tipo"
        Me.lblFixedFeeType.Top = 3.979668!
        Me.lblFixedFeeType.Width = 0.4895833!
        '
        'lblFixedFeeAmount
        '
        Me.lblFixedFeeAmount.Height = 0.15625!
        Me.lblFixedFeeAmount.HyperLink = Nothing
        Me.lblFixedFeeAmount.Left = 7.291667!
        Me.lblFixedFeeAmount.Name = "lblFixedFeeAmount"
        Me.lblFixedFeeAmount.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-s" &
    "et: 1"
        Me.lblFixedFeeAmount.Tag = ""
        Me.lblFixedFeeAmount.Text = "Cantidad"
        Me.lblFixedFeeAmount.Top = 3.979668!
        Me.lblFixedFeeAmount.Width = 0.6666667!
        '
        'txtNoFixedFees_Header
        '
        Me.txtNoFixedFees_Header.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoFixedFees_Header.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoFixedFees_Header.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoFixedFees_Header.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoFixedFees_Header.DataField = "NoFixedFees"
        Me.txtNoFixedFees_Header.Height = 0.1666667!
        Me.txtNoFixedFees_Header.Left = 3.166667!
        Me.txtNoFixedFees_Header.Name = "txtNoFixedFees_Header"
        Me.txtNoFixedFees_Header.Style = "background-color: #80FFFF; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.txtNoFixedFees_Header.Tag = ""
        Me.txtNoFixedFees_Header.Text = "NoFixedFees"
        Me.txtNoFixedFees_Header.Top = 2.021333!
        Me.txtNoFixedFees_Header.Visible = False
        Me.txtNoFixedFees_Header.Width = 1.0!
        '
        'txtContractingTech
        '
        Me.txtContractingTech.DataField = "ContractingTech"
        Me.txtContractingTech.Height = 0.1666667!
        Me.txtContractingTech.Left = 6.291667!
        Me.txtContractingTech.Name = "txtContractingTech"
        Me.txtContractingTech.Style = "color: Black; font-weight: normal; text-align: left; white-space: nowrap; ddo-c" &
    "har-set: 1"
        Me.txtContractingTech.Tag = ""
        Me.txtContractingTech.Text = "ContractingTech"
        Me.txtContractingTech.Top = 1.688!
        Me.txtContractingTech.Width = 1.666667!
        '
        'Label233
        '
        Me.Label233.Height = 0.1875!
        Me.Label233.HyperLink = Nothing
        Me.Label233.Left = 4.583333!
        Me.Label233.Name = "Label233"
        Me.Label233.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label233.Tag = ""
        Me.Label233.Text = "Especialista de Autorización:"
        Me.Label233.Top = 1.688!
        Me.Label233.Width = 1.666667!
        '
        'txtScheduleID
        '
        Me.txtScheduleID.DataField = "ScheduleID"
        Me.txtScheduleID.Height = 0.1666667!
        Me.txtScheduleID.Left = 7.5!
        Me.txtScheduleID.Name = "txtScheduleID"
        Me.txtScheduleID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.txtScheduleID.Tag = ""
        Me.txtScheduleID.Text = "ScheduleID"
        Me.txtScheduleID.Top = 1.229666!
        Me.txtScheduleID.Width = 0.4583333!
        '
        'Label115
        '
        Me.Label115.Height = 0.1666667!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 7.083333!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right"
        Me.Label115.Tag = ""
        Me.Label115.Text = "Sch ID:"
        Me.Label115.Top = 1.229666!
        Me.Label115.Width = 0.4166667!
        '
        'txtProviderID
        '
        Me.txtProviderID.DataField = "ProviderID"
        Me.txtProviderID.Height = 0.1666667!
        Me.txtProviderID.Left = 6.666667!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.txtProviderID.Tag = ""
        Me.txtProviderID.Text = "ProviderID"
        Me.txtProviderID.Top = 1.229666!
        Me.txtProviderID.Width = 0.375!
        '
        'Label121
        '
        Me.Label121.Height = 0.1666667!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 6.25!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right"
        Me.Label121.Tag = ""
        Me.Label121.Text = "Pro ID:"
        Me.Label121.Top = 1.229666!
        Me.Label121.Width = 0.4166667!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 5.583333!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 1.229666!
        Me.txtFamilyID.Width = 0.625!
        '
        'Label74
        '
        Me.Label74.Height = 0.1666667!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 5.125!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right"
        Me.Label74.Tag = ""
        Me.Label74.Text = "Fam ID:"
        Me.Label74.Top = 1.229666!
        Me.Label74.Width = 0.4166667!
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1666667!
        Me.txtChildID.Left = 4.458333!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 1.229666!
        Me.txtChildID.Width = 0.625!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.0!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right"
        Me.Label119.Tag = ""
        Me.Label119.Text = "Chi ID:"
        Me.Label119.Top = 1.229666!
        Me.Label119.Width = 0.4166667!
        '
        'txtSecondaryFamilyName
        '
        Me.txtSecondaryFamilyName.DataField = "SecondaryFamilyName"
        Me.txtSecondaryFamilyName.Height = 0.1666667!
        Me.txtSecondaryFamilyName.Left = 5.625!
        Me.txtSecondaryFamilyName.Name = "txtSecondaryFamilyName"
        Me.txtSecondaryFamilyName.Style = "color: Black; font-weight: normal; text-align: left; white-space: nowrap; ddo-c" &
    "har-set: 1"
        Me.txtSecondaryFamilyName.Tag = ""
        Me.txtSecondaryFamilyName.Text = "SecondaryFamilyName"
        Me.txtSecondaryFamilyName.Top = 2.688!
        Me.txtSecondaryFamilyName.Width = 2.333333!
        '
        'Label235
        '
        Me.Label235.Height = 0.1875!
        Me.Label235.HyperLink = Nothing
        Me.Label235.Left = 4.583333!
        Me.Label235.Name = "Label235"
        Me.Label235.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label235.Tag = ""
        Me.Label235.Text = "Padre B:"
        Me.Label235.Top = 2.688!
        Me.Label235.Width = 1.0!
        '
        'txtLogoFile
        '
        Me.txtLogoFile.DataField = "LogoFile"
        Me.txtLogoFile.Height = 0.2083333!
        Me.txtLogoFile.Left = 5.041667!
        Me.txtLogoFile.Name = "txtLogoFile"
        Me.txtLogoFile.Style = "background-color: Navy; color: Yellow; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtLogoFile.Tag = ""
        Me.txtLogoFile.Text = "LogoFile"
        Me.txtLogoFile.Top = 0.1463332!
        Me.txtLogoFile.Visible = False
        Me.txtLogoFile.Width = 0.7083333!
        '
        'Detail1
        '
        Me.Detail1.CanShrink = True
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtRegularStartTime, Me.txtRegularWeekDay, Me.txtRegularStopTime, Me.txtVacationStartTime, Me.txtVacationWeekDay, Me.txtVacationStopTime, Me.txtFeeDate, Me.txtFeeDescription, Me.txtFeeAmount, Me.txtFixedFeeType})
        Me.Detail1.Height = 0.1771167!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtRegularStartTime
        '
        Me.txtRegularStartTime.DataField = "RegularStartTime"
        Me.txtRegularStartTime.Height = 0.1666667!
        Me.txtRegularStartTime.Left = 0.875!
        Me.txtRegularStartTime.Name = "txtRegularStartTime"
        Me.txtRegularStartTime.OutputFormat = resources.GetString("txtRegularStartTime.OutputFormat")
        Me.txtRegularStartTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right; ddo-char-set: 1"
        Me.txtRegularStartTime.Tag = ""
        Me.txtRegularStartTime.Text = "RegularStartTime"
        Me.txtRegularStartTime.Top = 0!
        Me.txtRegularStartTime.Width = 0.625!
        '
        'txtRegularWeekDay
        '
        Me.txtRegularWeekDay.DataField = "RegularWeekDay"
        Me.txtRegularWeekDay.Height = 0.1666667!
        Me.txtRegularWeekDay.Left = 0.04166668!
        Me.txtRegularWeekDay.Name = "txtRegularWeekDay"
        Me.txtRegularWeekDay.Style = "background-color: White; color: Navy; font-size: 8pt; font-style: italic; font-" &
    "weight: bold; text-align: left"
        Me.txtRegularWeekDay.Tag = ""
        Me.txtRegularWeekDay.Text = "RegularWeekDay"
        Me.txtRegularWeekDay.Top = 0!
        Me.txtRegularWeekDay.Width = 0.7916667!
        '
        'txtRegularStopTime
        '
        Me.txtRegularStopTime.DataField = "RegularStopTime"
        Me.txtRegularStopTime.Height = 0.1666667!
        Me.txtRegularStopTime.Left = 1.541667!
        Me.txtRegularStopTime.Name = "txtRegularStopTime"
        Me.txtRegularStopTime.OutputFormat = resources.GetString("txtRegularStopTime.OutputFormat")
        Me.txtRegularStopTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right; ddo-char-set: 1"
        Me.txtRegularStopTime.Tag = ""
        Me.txtRegularStopTime.Text = "RegularStopTime"
        Me.txtRegularStopTime.Top = 0!
        Me.txtRegularStopTime.Width = 0.625!
        '
        'txtVacationStartTime
        '
        Me.txtVacationStartTime.DataField = "VacationStartTime"
        Me.txtVacationStartTime.Height = 0.1666667!
        Me.txtVacationStartTime.Left = 3.291667!
        Me.txtVacationStartTime.Name = "txtVacationStartTime"
        Me.txtVacationStartTime.OutputFormat = resources.GetString("txtVacationStartTime.OutputFormat")
        Me.txtVacationStartTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right; ddo-char-set: 1"
        Me.txtVacationStartTime.Tag = ""
        Me.txtVacationStartTime.Text = "VacationStartTime"
        Me.txtVacationStartTime.Top = 0!
        Me.txtVacationStartTime.Width = 0.625!
        '
        'txtVacationWeekDay
        '
        Me.txtVacationWeekDay.DataField = "VacationWeekDay"
        Me.txtVacationWeekDay.Height = 0.1666667!
        Me.txtVacationWeekDay.Left = 2.458333!
        Me.txtVacationWeekDay.Name = "txtVacationWeekDay"
        Me.txtVacationWeekDay.Style = "background-color: White; color: Navy; font-size: 8pt; font-style: italic; font-" &
    "weight: bold; text-align: left"
        Me.txtVacationWeekDay.Tag = ""
        Me.txtVacationWeekDay.Text = "VacationWeekDay"
        Me.txtVacationWeekDay.Top = 0!
        Me.txtVacationWeekDay.Width = 0.7916667!
        '
        'txtVacationStopTime
        '
        Me.txtVacationStopTime.DataField = "VacationStopTime"
        Me.txtVacationStopTime.Height = 0.1666667!
        Me.txtVacationStopTime.Left = 3.958333!
        Me.txtVacationStopTime.Name = "txtVacationStopTime"
        Me.txtVacationStopTime.OutputFormat = resources.GetString("txtVacationStopTime.OutputFormat")
        Me.txtVacationStopTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right; ddo-char-set: 1"
        Me.txtVacationStopTime.Tag = ""
        Me.txtVacationStopTime.Text = "VacationStopTime"
        Me.txtVacationStopTime.Top = 0!
        Me.txtVacationStopTime.Width = 0.625!
        '
        'txtFeeDate
        '
        Me.txtFeeDate.DataField = "FeeDate"
        Me.txtFeeDate.Height = 0.1666667!
        Me.txtFeeDate.Left = 6.708333!
        Me.txtFeeDate.Name = "txtFeeDate"
        Me.txtFeeDate.OutputFormat = resources.GetString("txtFeeDate.OutputFormat")
        Me.txtFeeDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtFeeDate.Tag = ""
        Me.txtFeeDate.Text = "FeeDate"
        Me.txtFeeDate.Top = 0!
        Me.txtFeeDate.Width = 0.625!
        '
        'txtFeeDescription
        '
        Me.txtFeeDescription.DataField = "FeeDescription"
        Me.txtFeeDescription.Height = 0.1666667!
        Me.txtFeeDescription.Left = 5.416667!
        Me.txtFeeDescription.Name = "txtFeeDescription"
        Me.txtFeeDescription.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtFeeDescription.Tag = ""
        Me.txtFeeDescription.Text = "FeeDescription"
        Me.txtFeeDescription.Top = 0!
        Me.txtFeeDescription.Width = 1.25!
        '
        'txtFeeAmount
        '
        Me.txtFeeAmount.DataField = "FeeAmount"
        Me.txtFeeAmount.Height = 0.1666667!
        Me.txtFeeAmount.Left = 7.365!
        Me.txtFeeAmount.Name = "txtFeeAmount"
        Me.txtFeeAmount.OutputFormat = resources.GetString("txtFeeAmount.OutputFormat")
        Me.txtFeeAmount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        Me.txtFeeAmount.Tag = ""
        Me.txtFeeAmount.Text = "FeeAmount"
        Me.txtFeeAmount.Top = 0!
        Me.txtFeeAmount.Width = 0.5833333!
        '
        'txtFixedFeeType
        '
        Me.txtFixedFeeType.DataField = "FixedFeeType"
        Me.txtFixedFeeType.Height = 0.1666667!
        Me.txtFixedFeeType.Left = 4.875!
        Me.txtFixedFeeType.Name = "txtFixedFeeType"
        Me.txtFixedFeeType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtFixedFeeType.Tag = ""
        Me.txtFixedFeeType.Text = "FixedFeeType"
        Me.txtFixedFeeType.Top = 0!
        Me.txtFixedFeeType.Width = 0.5!
        '
        'PageFooter1
        '
        Me.PageFooter1.Height = 0.75!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'txtCreationDate
        '
        Me.txtCreationDate.DataField = "CreationDate"
        Me.txtCreationDate.Height = 0.1666667!
        Me.txtCreationDate.Left = 6.843!
        Me.txtCreationDate.Name = "txtCreationDate"
        Me.txtCreationDate.OutputFormat = resources.GetString("txtCreationDate.OutputFormat")
        Me.txtCreationDate.Style = "background-color: White; color: Black; font-weight: bold; text-align: left; whit" &
    "e-space: nowrap"
        Me.txtCreationDate.Tag = ""
        Me.txtCreationDate.Text = "CreationDate"
        Me.txtCreationDate.Top = 0.03!
        Me.txtCreationDate.Width = 1.0!
        '
        'Label86
        '
        Me.Label86.Height = 0.375!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 0!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label86.Tag = ""
        Me.Label86.Text = "Por favor guarde esta copia para su archivo.  Sí tiene alguna pregunta sobre la ac" &
    "ción descrita arriba, por favor contacte a el (la) especialista de autorización " &
    "(Authorization Specialist)."
        Me.Label86.Top = 0.4233333!
        Me.Label86.Width = 8.0!
        '
        'Label107
        '
        Me.Label107.Height = 0.1770833!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 0!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label107.Tag = ""
        Me.Label107.Text = "FIRMA AUTORIZADA DE LA AGENCIA_______________________________________________________________ FECHA ____________________"
        Me.Label107.Top = 0.09!
        Me.Label107.Width = 8.135417!
        '
        'txtCurrentDate
        '
        Me.txtCurrentDate.Height = 0.1666667!
        Me.txtCurrentDate.Left = 7.291667!
        Me.txtCurrentDate.Name = "txtCurrentDate"
        Me.txtCurrentDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.txtCurrentDate.Tag = ""
        Me.txtCurrentDate.Text = "=Date()"
        Me.txtCurrentDate.Top = 0.8816665!
        Me.txtCurrentDate.Visible = False
        Me.txtCurrentDate.Width = 0.7083333!
        '
        'txtEffectiveDate
        '
        Me.txtEffectiveDate.DataField = "EffectiveDate"
        Me.txtEffectiveDate.Height = 0.1666667!
        Me.txtEffectiveDate.Left = 0.8333333!
        Me.txtEffectiveDate.Name = "txtEffectiveDate"
        Me.txtEffectiveDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.txtEffectiveDate.Tag = ""
        Me.txtEffectiveDate.Text = "EffectiveDate"
        Me.txtEffectiveDate.Top = 0.8816665!
        Me.txtEffectiveDate.Visible = False
        Me.txtEffectiveDate.Width = 1.083333!
        '
        'Label168
        '
        Me.Label168.Height = 0.1666667!
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 0!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
        Me.Label168.Tag = ""
        Me.Label168.Text = "Fecha Efectiva:"
        Me.Label168.Top = 0.8816665!
        Me.Label168.Visible = False
        Me.Label168.Width = 0.7916667!
        '
        'Label169
        '
        Me.Label169.Height = 0.1666667!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 5.875!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: right"
        Me.Label169.Tag = ""
        Me.Label169.Text = "Fecha de Impresión:"
        Me.Label169.Top = 0.8816665!
        Me.Label169.Visible = False
        Me.Label169.Width = 1.364583!
        '
        'txtFooterAgency1_Location
        '
        Me.txtFooterAgency1_Location.DataField = "FooterAgency1_Location"
        Me.txtFooterAgency1_Location.Height = 0.1666667!
        Me.txtFooterAgency1_Location.Left = 0.875!
        Me.txtFooterAgency1_Location.Name = "txtFooterAgency1_Location"
        Me.txtFooterAgency1_Location.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.txtFooterAgency1_Location.Tag = ""
        Me.txtFooterAgency1_Location.Text = "FooterAgency1_Location"
        Me.txtFooterAgency1_Location.Top = 1.256666!
        Me.txtFooterAgency1_Location.Width = 3.125!
        '
        'txtFooterAgency1_Telephone
        '
        Me.txtFooterAgency1_Telephone.DataField = "FooterAgency1_Telephone"
        Me.txtFooterAgency1_Telephone.Height = 0.1666667!
        Me.txtFooterAgency1_Telephone.Left = 0.875!
        Me.txtFooterAgency1_Telephone.Name = "txtFooterAgency1_Telephone"
        Me.txtFooterAgency1_Telephone.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.txtFooterAgency1_Telephone.Tag = ""
        Me.txtFooterAgency1_Telephone.Text = "FooterAgency1_Telephone"
        Me.txtFooterAgency1_Telephone.Top = 1.423333!
        Me.txtFooterAgency1_Telephone.Width = 3.125!
        '
        'txtFooterAgency1_Address
        '
        Me.txtFooterAgency1_Address.DataField = "FooterAgency1_Address"
        Me.txtFooterAgency1_Address.Height = 0.1666667!
        Me.txtFooterAgency1_Address.Left = 0.875!
        Me.txtFooterAgency1_Address.Name = "txtFooterAgency1_Address"
        Me.txtFooterAgency1_Address.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.txtFooterAgency1_Address.Tag = ""
        Me.txtFooterAgency1_Address.Text = "FooterAgency1_Address"
        Me.txtFooterAgency1_Address.Top = 1.59!
        Me.txtFooterAgency1_Address.Width = 3.125!
        '
        'txtFooterAgency1_Website
        '
        Me.txtFooterAgency1_Website.DataField = "FooterAgency1_Website"
        Me.txtFooterAgency1_Website.Height = 0.1666667!
        Me.txtFooterAgency1_Website.Left = 0.875!
        Me.txtFooterAgency1_Website.Name = "txtFooterAgency1_Website"
        Me.txtFooterAgency1_Website.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.txtFooterAgency1_Website.Tag = ""
        Me.txtFooterAgency1_Website.Text = "FooterAgency1_Website"
        Me.txtFooterAgency1_Website.Top = 1.756666!
        Me.txtFooterAgency1_Website.Width = 3.125!
        '
        'txtFooterAgency2_Location
        '
        Me.txtFooterAgency2_Location.DataField = "FooterAgency2_Location"
        Me.txtFooterAgency2_Location.Height = 0.1666667!
        Me.txtFooterAgency2_Location.Left = 4.5!
        Me.txtFooterAgency2_Location.Name = "txtFooterAgency2_Location"
        Me.txtFooterAgency2_Location.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.txtFooterAgency2_Location.Tag = ""
        Me.txtFooterAgency2_Location.Text = "FooterAgency2_Location"
        Me.txtFooterAgency2_Location.Top = 1.256666!
        Me.txtFooterAgency2_Location.Width = 3.5!
        '
        'txtFooterAgency2_TelephoneFax
        '
        Me.txtFooterAgency2_TelephoneFax.DataField = "FooterAgency2_TelephoneFax"
        Me.txtFooterAgency2_TelephoneFax.Height = 0.1666667!
        Me.txtFooterAgency2_TelephoneFax.Left = 4.5!
        Me.txtFooterAgency2_TelephoneFax.Name = "txtFooterAgency2_TelephoneFax"
        Me.txtFooterAgency2_TelephoneFax.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.txtFooterAgency2_TelephoneFax.Tag = ""
        Me.txtFooterAgency2_TelephoneFax.Text = "FooterAgency2_TelephoneFax"
        Me.txtFooterAgency2_TelephoneFax.Top = 1.423333!
        Me.txtFooterAgency2_TelephoneFax.Width = 3.5!
        '
        'txtFooterAgency2_Address
        '
        Me.txtFooterAgency2_Address.DataField = "FooterAgency2_Address"
        Me.txtFooterAgency2_Address.Height = 0.1666667!
        Me.txtFooterAgency2_Address.Left = 4.5!
        Me.txtFooterAgency2_Address.Name = "txtFooterAgency2_Address"
        Me.txtFooterAgency2_Address.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.txtFooterAgency2_Address.Tag = ""
        Me.txtFooterAgency2_Address.Text = "FooterAgency2_Address"
        Me.txtFooterAgency2_Address.Top = 1.59!
        Me.txtFooterAgency2_Address.Width = 3.5!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Footer1
        '
        Me.Footer1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.rptProviderNOA_subOtherRates, Me.Label225, Me.Line226, Me.Label227, Me.Label228, Me.Label229, Me.Line230, Me.Label231, Me.Label232})
        Me.Footer1.Height = 0.7083!
        Me.Footer1.KeepTogether = True
        Me.Footer1.Name = "Footer1"
        '
        'rptProviderNOA_subOtherRates
        '
        Me.rptProviderNOA_subOtherRates.CloseBorder = False
        Me.rptProviderNOA_subOtherRates.Height = 0.1666667!
        Me.rptProviderNOA_subOtherRates.Left = 0.04166668!
        Me.rptProviderNOA_subOtherRates.Name = "rptProviderNOA_subOtherRates"
        Me.rptProviderNOA_subOtherRates.Report = Nothing
        Me.rptProviderNOA_subOtherRates.ReportName = "rptProviderNOA_subOtherRates"
        Me.rptProviderNOA_subOtherRates.Top = 0.5!
        Me.rptProviderNOA_subOtherRates.Width = 7.917361!
        '
        'Label225
        '
        Me.Label225.Height = 0.2083333!
        Me.Label225.HyperLink = Nothing
        Me.Label225.Left = 0.04166668!
        Me.Label225.Name = "Label225"
        Me.Label225.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold; " &
    "text-align: left"
        Me.Label225.Tag = ""
        Me.Label225.Text = "Otras Tarifas"
        Me.Label225.Top = 0.04166668!
        Me.Label225.Width = 2.416667!
        '
        'Line226
        '
        Me.Line226.Height = 0!
        Me.Line226.Left = 0!
        Me.Line226.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line226.LineWeight = 2.0!
        Me.Line226.Name = "Line226"
        Me.Line226.Tag = ""
        Me.Line226.Top = 0.25!
        Me.Line226.Width = 7.958333!
        Me.Line226.X1 = 0!
        Me.Line226.X2 = 7.958333!
        Me.Line226.Y1 = 0.25!
        Me.Line226.Y2 = 0.25!
        '
        'Label227
        '
        Me.Label227.Height = 0.15625!
        Me.Label227.HyperLink = Nothing
        Me.Label227.Left = 1.041667!
        Me.Label227.Name = "Label227"
        Me.Label227.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label227.Tag = ""
        Me.Label227.Text = "TC/TP"
        Me.Label227.Top = 0.2916667!
        Me.Label227.Width = 0.6666667!
        '
        'Label228
        '
        Me.Label228.Height = 0.15625!
        Me.Label228.HyperLink = Nothing
        Me.Label228.Left = 2.041667!
        Me.Label228.Name = "Label228"
        Me.Label228.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label228.Tag = ""
        Me.Label228.Text = "Reg/Vac"
        Me.Label228.Top = 0.2916667!
        Me.Label228.Width = 0.625!
        '
        'Label229
        '
        Me.Label229.Height = 0.15625!
        Me.Label229.HyperLink = Nothing
        Me.Label229.Left = 0.04166668!
        Me.Label229.Name = "Label229"
        Me.Label229.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label229.Tag = ""
        Me.Label229.Text = "Tipo de Cuota"
        Me.Label229.Top = 0.2916667!
        Me.Label229.Width = 0.75!
        '
        'Line230
        '
        Me.Line230.Height = 0!
        Me.Line230.Left = 0.01041667!
        Me.Line230.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line230.LineWeight = 0!
        Me.Line230.Name = "Line230"
        Me.Line230.Tag = ""
        Me.Line230.Top = 0.4583333!
        Me.Line230.Width = 7.958333!
        Me.Line230.X1 = 0.01041667!
        Me.Line230.X2 = 7.96875!
        Me.Line230.Y1 = 0.4583333!
        Me.Line230.Y2 = 0.4583333!
        '
        'Label231
        '
        Me.Label231.Height = 0.15625!
        Me.Label231.HyperLink = Nothing
        Me.Label231.Left = 3.041667!
        Me.Label231.Name = "Label231"
        Me.Label231.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label231.Tag = ""
        Me.Label231.Text = "Descripción"
        Me.Label231.Top = 0.2916667!
        Me.Label231.Width = 1.25!
        '
        'Label232
        '
        Me.Label232.Height = 0.15625!
        Me.Label232.HyperLink = Nothing
        Me.Label232.Left = 7.291667!
        Me.Label232.Name = "Label232"
        Me.Label232.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
        Me.Label232.Tag = ""
        Me.Label232.Text = "Cuota"
        Me.Label232.Top = 0.2916667!
        Me.Label232.Width = 0.6666667!
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Height = 0!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'Footer2
        '
        Me.Footer2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNoFixedFees_Footer, Me.txtRegWeeklyHours, Me.Label172, Me.txtVacWeeklyHours, Me.Label174, Me.txtFeeTotal, Me.lblFeeTotal})
        Me.Footer2.Height = 0.2395834!
        Me.Footer2.KeepTogether = True
        Me.Footer2.Name = "Footer2"
        '
        'txtNoFixedFees_Footer
        '
        Me.txtNoFixedFees_Footer.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoFixedFees_Footer.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoFixedFees_Footer.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoFixedFees_Footer.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoFixedFees_Footer.DataField = "NoFixedFees"
        Me.txtNoFixedFees_Footer.Height = 0.1666667!
        Me.txtNoFixedFees_Footer.Left = 4.166667!
        Me.txtNoFixedFees_Footer.Name = "txtNoFixedFees_Footer"
        Me.txtNoFixedFees_Footer.Style = "background-color: #80FFFF; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.txtNoFixedFees_Footer.Tag = ""
        Me.txtNoFixedFees_Footer.Text = "NoFixedFees"
        Me.txtNoFixedFees_Footer.Top = 0.04166668!
        Me.txtNoFixedFees_Footer.Visible = False
        Me.txtNoFixedFees_Footer.Width = 1.0!
        '
        'txtRegWeeklyHours
        '
        Me.txtRegWeeklyHours.DataField = "RegWeeklyHours"
        Me.txtRegWeeklyHours.Height = 0.1666667!
        Me.txtRegWeeklyHours.Left = 1.208333!
        Me.txtRegWeeklyHours.Name = "txtRegWeeklyHours"
        Me.txtRegWeeklyHours.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-s" &
    "et: 1"
        Me.txtRegWeeklyHours.Tag = ""
        Me.txtRegWeeklyHours.Text = "RegWeeklyHours"
        Me.txtRegWeeklyHours.Top = 0.04166668!
        Me.txtRegWeeklyHours.Width = 0.9583333!
        '
        'Label172
        '
        Me.Label172.Height = 0.1666667!
        Me.Label172.HyperLink = Nothing
        Me.Label172.Left = 0.04166668!
        Me.Label172.Name = "Label172"
        Me.Label172.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
        Me.Label172.Tag = ""
        Me.Label172.Text = "Horas en Total:"
        Me.Label172.Top = 0.04166668!
        Me.Label172.Width = 0.9583333!
        '
        'txtVacWeeklyHours
        '
        Me.txtVacWeeklyHours.DataField = "VacWeeklyHours"
        Me.txtVacWeeklyHours.Height = 0.1666667!
        Me.txtVacWeeklyHours.Left = 3.625!
        Me.txtVacWeeklyHours.Name = "txtVacWeeklyHours"
        Me.txtVacWeeklyHours.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-s" &
    "et: 1"
        Me.txtVacWeeklyHours.Tag = ""
        Me.txtVacWeeklyHours.Text = "VacWeeklyHours"
        Me.txtVacWeeklyHours.Top = 0.04166668!
        Me.txtVacWeeklyHours.Width = 0.9583333!
        '
        'Label174
        '
        Me.Label174.Height = 0.1666667!
        Me.Label174.HyperLink = Nothing
        Me.Label174.Left = 2.458333!
        Me.Label174.Name = "Label174"
        Me.Label174.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
        Me.Label174.Tag = ""
        Me.Label174.Text = "Horas en Total:"
        Me.Label174.Top = 0.04166668!
        Me.Label174.Width = 1.083333!
        '
        'txtFeeTotal
        '
        Me.txtFeeTotal.DataField = "FeeTotal"
        Me.txtFeeTotal.Height = 0.1666667!
        Me.txtFeeTotal.Left = 7.24!
        Me.txtFeeTotal.Name = "txtFeeTotal"
        Me.txtFeeTotal.OutputFormat = resources.GetString("txtFeeTotal.OutputFormat")
        Me.txtFeeTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        Me.txtFeeTotal.Tag = ""
        Me.txtFeeTotal.Text = "FeeTotal"
        Me.txtFeeTotal.Top = 0.042!
        Me.txtFeeTotal.Width = 0.7083333!
        '
        'lblFeeTotal
        '
        Me.lblFeeTotal.Height = 0.1666667!
        Me.lblFeeTotal.HyperLink = Nothing
        Me.lblFeeTotal.Left = 4.875!
        Me.lblFeeTotal.Name = "lblFeeTotal"
        Me.lblFeeTotal.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
        Me.lblFeeTotal.Tag = ""
        Me.lblFeeTotal.Text = "Total:"
        Me.lblFeeTotal.Top = 0.04166668!
        Me.lblFeeTotal.Width = 2.333333!
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Height = 0!
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'Footer3
        '
        Me.Footer3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNotes, Me.Label234, Me.Line235})
        Me.Footer3.Height = 0.5!
        Me.Footer3.KeepTogether = True
        Me.Footer3.Name = "Footer3"
        '
        'txtNotes
        '
        Me.txtNotes.DataField = "Notes"
        Me.txtNotes.Height = 0.1666667!
        Me.txtNotes.Left = 0.04166668!
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtNotes.Tag = ""
        Me.txtNotes.Text = "Notes"
        Me.txtNotes.Top = 0.2916667!
        Me.txtNotes.Width = 7.916667!
        '
        'Label234
        '
        Me.Label234.Height = 0.1666667!
        Me.Label234.HyperLink = Nothing
        Me.Label234.Left = 0.04166668!
        Me.Label234.Name = "Label234"
        Me.Label234.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label234.Tag = ""
        Me.Label234.Text = "Notas"
        Me.Label234.Top = 0.04166668!
        Me.Label234.Width = 2.416667!
        '
        'Line235
        '
        Me.Line235.Height = 0!
        Me.Line235.Left = 0!
        Me.Line235.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line235.LineWeight = 2.0!
        Me.Line235.Name = "Line235"
        Me.Line235.Tag = ""
        Me.Line235.Top = 0.25!
        Me.Line235.Width = 7.958333!
        Me.Line235.X1 = 0!
        Me.Line235.X2 = 7.958333!
        Me.Line235.Y1 = 0.25!
        Me.Line235.Y2 = 0.25!
        '
        'GroupHeader4
        '
        Me.GroupHeader4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label8, Me.Line11, Me.ChildName, Me.Label142, Me.ScheduleStart, Me.Label71, Me.ProviderName, Me.Address, Me.txtFamilyName, Me.Label141, Me.Label68, Me.Label148, Me.txtProviderType, Me.Label151, Me.txtFTRate, Me.lblFT, Me.txtPTRate, Me.lblPT, Me.txtVacRate, Me.lblVFT, Me.txtVacPTRate, Me.lblVPT, Me.lnRates, Me.lnVRates, Me.lblStartTime, Me.lblStopTime, Me.lblDayOfWeek, Me.lblVStartTime, Me.lblVStopTime, Me.lblVDayOfWeek, Me.lblFixedFees, Me.lnFixedFees, Me.lblFixedFeeDescription, Me.lblFixedFeeDate, Me.lblFixedFeeType, Me.lblFixedFeeAmount, Me.txtNoFixedFees_Header, Me.txtContractingTech, Me.Label233, Me.txtScheduleID, Me.Label115, Me.txtProviderID, Me.Label121, Me.txtFamilyID, Me.Label74, Me.txtChildID, Me.Label119, Me.txtSecondaryFamilyName, Me.Label235, Me.txtLogoFile, Me.txtCityStateZip, Me.Line1, Me.Line2, Me.Line3, Me.txtRegRateType, Me.txtVacRateType, Me.lblRegularSchedule, Me.lblVacationSchedule, Me.lblRegularRates, Me.lblVacationRates, Me.LogoImage})
        Me.GroupHeader4.Height = 4.260833!
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineColor = System.Drawing.Color.Navy
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 4.136333!
        Me.Line1.Width = 2.167!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 2.167!
        Me.Line1.Y1 = 4.136333!
        Me.Line1.Y2 = 4.136333!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 2.406!
        Me.Line2.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 4.136333!
        Me.Line2.Width = 2.198!
        Me.Line2.X1 = 2.406!
        Me.Line2.X2 = 4.604!
        Me.Line2.Y1 = 4.136333!
        Me.Line2.Y2 = 4.136333!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 4.792!
        Me.Line3.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 4.136333!
        Me.Line3.Width = 3.177!
        Me.Line3.X1 = 4.792!
        Me.Line3.X2 = 7.969!
        Me.Line3.Y1 = 4.136333!
        Me.Line3.Y2 = 4.136333!
        '
        'txtRegRateType
        '
        Me.txtRegRateType.DataField = "RegRateType"
        Me.txtRegRateType.Height = 0.1666667!
        Me.txtRegRateType.Left = 1.666667!
        Me.txtRegRateType.Name = "txtRegRateType"
        Me.txtRegRateType.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.txtRegRateType.Tag = ""
        Me.txtRegRateType.Text = "RegRateType"
        Me.txtRegRateType.Top = 3.532167!
        Me.txtRegRateType.Width = 0.6976674!
        '
        'txtVacRateType
        '
        Me.txtVacRateType.DataField = "VacRateType"
        Me.txtVacRateType.Height = 0.1666667!
        Me.txtVacRateType.Left = 4.125!
        Me.txtVacRateType.Name = "txtVacRateType"
        Me.txtVacRateType.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.txtVacRateType.Tag = ""
        Me.txtVacRateType.Text = "VacRateType"
        Me.txtVacRateType.Top = 3.532167!
        Me.txtVacRateType.Width = 0.6663332!
        '
        'lblRegularSchedule
        '
        Me.lblRegularSchedule.Height = 0.1875!
        Me.lblRegularSchedule.HyperLink = Nothing
        Me.lblRegularSchedule.Left = 0!
        Me.lblRegularSchedule.Name = "lblRegularSchedule"
        Me.lblRegularSchedule.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.lblRegularSchedule.Tag = ""
        Me.lblRegularSchedule.Text = "Horario Regular "
        Me.lblRegularSchedule.Top = 3.511333!
        Me.lblRegularSchedule.Width = 1.000333!
        '
        'lblVacationSchedule
        '
        Me.lblVacationSchedule.Height = 0.1875!
        Me.lblVacationSchedule.HyperLink = Nothing
        Me.lblVacationSchedule.Left = 2.416667!
        Me.lblVacationSchedule.Name = "lblVacationSchedule"
        Me.lblVacationSchedule.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.lblVacationSchedule.Tag = ""
        Me.lblVacationSchedule.Text = "Horario de Vac. "
        Me.lblVacationSchedule.Top = 3.511333!
        Me.lblVacationSchedule.Width = 1.000667!
        '
        'lblRegularRates
        '
        Me.lblRegularRates.Height = 0.2083333!
        Me.lblRegularRates.HyperLink = Nothing
        Me.lblRegularRates.Left = 1.052333!
        Me.lblRegularRates.Name = "lblRegularRates"
        Me.lblRegularRates.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.lblRegularRates.Tag = ""
        Me.lblRegularRates.Text = "Pago @"
        Me.lblRegularRates.Top = 3.5325!
        Me.lblRegularRates.Width = 0.6145833!
        '
        'lblVacationRates
        '
        Me.lblVacationRates.Height = 0.2083333!
        Me.lblVacationRates.HyperLink = Nothing
        Me.lblVacationRates.Left = 3.510333!
        Me.lblVacationRates.Name = "lblVacationRates"
        Me.lblVacationRates.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.lblVacationRates.Tag = ""
        Me.lblVacationRates.Text = "Pago @"
        Me.lblVacationRates.Top = 3.5115!
        Me.lblVacationRates.Width = 0.6145833!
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
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label107, Me.Label86, Me.txtCreationDate, Me.txtCurrentDate, Me.txtEffectiveDate, Me.Label168, Me.Label169, Me.txtFooterAgency1_Location, Me.txtFooterAgency1_Telephone, Me.txtFooterAgency1_Address, Me.txtFooterAgency1_Website, Me.txtFooterAgency2_Location, Me.txtFooterAgency2_TelephoneFax, Me.txtFooterAgency2_Address})
        Me.GroupFooter1.Height = 2.020833!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ProviderNOAReport_MIVORIA_Spanish
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.1354!
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.GroupHeader4)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.Footer2)
        Me.Sections.Add(Me.Footer1)
        Me.Sections.Add(Me.Footer3)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: n" &
            "ormal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: i" &
            "talic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScheduleStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFTRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPTRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacPTRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVPT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblStartTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblStopTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDayOfWeek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVStartTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVStopTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVDayOfWeek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFixedFees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFixedFeeDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFixedFeeDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFixedFeeType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFixedFeeAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoFixedFees_Header, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContractingTech, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label233, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSecondaryFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label235, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogoFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularStartTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularWeekDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularStopTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationStartTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationWeekDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationStopTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFixedFeeType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCreationDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurrentDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency1_Location, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency1_Telephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency1_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency1_Website, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency2_Location, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency2_TelephoneFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency2_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label225, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label228, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label229, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label232, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoFixedFees_Footer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegWeeklyHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label172, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacWeeklyHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label174, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFeeTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label234, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRegularSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVacationSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRegularRates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVacationRates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class

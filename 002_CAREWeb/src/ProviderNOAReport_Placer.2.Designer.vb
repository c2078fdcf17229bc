Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.ComponentModel
Imports System.Drawing

Partial Public Class ProviderNOAReport_Placer
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ProviderNOAReport_Placer))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtRegularStartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegularWeekDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegularStopTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationStartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationWeekDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationStopTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFeeDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFeeDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalAmount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFixedFeeType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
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
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtNoFixedFees_Footer = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegWeeklyHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label172 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtVacWeeklyHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label174 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFeeTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFeeTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtNotes = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label234 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line235 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label142 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ScheduleStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtScheduleID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label115 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label141 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label121 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label151 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRegRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.lblRegularSchedule = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblRegularRates = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVacationSchedule = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVacationRates = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label233 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNoFixedFees_Header = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label242 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSecondaryFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label244 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtLogoFile = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text251 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text254 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.NOAPageHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.NOAPageFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.txtRegularStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularWeekDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularStopTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationWeekDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationStopTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFixedFeeType, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScheduleStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduleID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacRateType, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.lblRegularSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRegularRates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVacationSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVacationRates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoFixedFees_Header, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSecondaryFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label244, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogoFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text251, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text254, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail1
        '
        Me.Detail1.CanShrink = True
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtRegularStartTime, Me.txtRegularWeekDay, Me.txtRegularStopTime, Me.txtVacationStartTime, Me.txtVacationWeekDay, Me.txtVacationStopTime, Me.txtFeeDate, Me.txtFeeDescription, Me.txtTotalAmount, Me.txtFixedFeeType})
        Me.Detail1.Height = 0.1666667!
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
        Me.txtRegularStartTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        Me.txtRegularStartTime.Tag = ""
        Me.txtRegularStartTime.Text = "RegularStartTime"
        Me.txtRegularStartTime.Top = 0.0!
        Me.txtRegularStartTime.Width = 0.625!
        '
        'txtRegularWeekDay
        '
        Me.txtRegularWeekDay.DataField = "RegularWeekDay"
        Me.txtRegularWeekDay.Height = 0.1666667!
        Me.txtRegularWeekDay.Left = 0.04166668!
        Me.txtRegularWeekDay.Name = "txtRegularWeekDay"
        Me.txtRegularWeekDay.Style = "background-color: White; color: Navy; font-size: 8pt; font-style: italic; font-w" &
    "eight: bold; text-align: left"
        Me.txtRegularWeekDay.Tag = ""
        Me.txtRegularWeekDay.Text = "RegularWeekDay"
        Me.txtRegularWeekDay.Top = 0.0!
        Me.txtRegularWeekDay.Width = 0.7916667!
        '
        'txtRegularStopTime
        '
        Me.txtRegularStopTime.DataField = "RegularStopTime"
        Me.txtRegularStopTime.Height = 0.1666667!
        Me.txtRegularStopTime.Left = 1.541667!
        Me.txtRegularStopTime.Name = "txtRegularStopTime"
        Me.txtRegularStopTime.OutputFormat = resources.GetString("txtRegularStopTime.OutputFormat")
        Me.txtRegularStopTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        Me.txtRegularStopTime.Tag = ""
        Me.txtRegularStopTime.Text = "RegularStopTime"
        Me.txtRegularStopTime.Top = 0.0!
        Me.txtRegularStopTime.Width = 0.625!
        '
        'txtVacationStartTime
        '
        Me.txtVacationStartTime.DataField = "VacationStartTime"
        Me.txtVacationStartTime.Height = 0.1666667!
        Me.txtVacationStartTime.Left = 3.291667!
        Me.txtVacationStartTime.Name = "txtVacationStartTime"
        Me.txtVacationStartTime.OutputFormat = resources.GetString("txtVacationStartTime.OutputFormat")
        Me.txtVacationStartTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        Me.txtVacationStartTime.Tag = ""
        Me.txtVacationStartTime.Text = "VacationStartTime"
        Me.txtVacationStartTime.Top = 0.0!
        Me.txtVacationStartTime.Width = 0.625!
        '
        'txtVacationWeekDay
        '
        Me.txtVacationWeekDay.DataField = "VacationWeekDay"
        Me.txtVacationWeekDay.Height = 0.1666667!
        Me.txtVacationWeekDay.Left = 2.458333!
        Me.txtVacationWeekDay.Name = "txtVacationWeekDay"
        Me.txtVacationWeekDay.Style = "background-color: White; color: Navy; font-size: 8pt; font-style: italic; font-w" &
    "eight: bold; text-align: left"
        Me.txtVacationWeekDay.Tag = ""
        Me.txtVacationWeekDay.Text = "VacationWeekDay"
        Me.txtVacationWeekDay.Top = 0.0!
        Me.txtVacationWeekDay.Width = 0.7916667!
        '
        'txtVacationStopTime
        '
        Me.txtVacationStopTime.DataField = "VacationStopTime"
        Me.txtVacationStopTime.Height = 0.1666667!
        Me.txtVacationStopTime.Left = 3.958333!
        Me.txtVacationStopTime.Name = "txtVacationStopTime"
        Me.txtVacationStopTime.OutputFormat = resources.GetString("txtVacationStopTime.OutputFormat")
        Me.txtVacationStopTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        Me.txtVacationStopTime.Tag = ""
        Me.txtVacationStopTime.Text = "VacationStopTime"
        Me.txtVacationStopTime.Top = 0.0!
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
        Me.txtFeeDate.Top = 0.0!
        Me.txtFeeDate.Width = 0.625!
        '
        'txtFeeDescription
        '
        Me.txtFeeDescription.DataField = "FeeDescription"
        Me.txtFeeDescription.Height = 0.1666667!
        Me.txtFeeDescription.Left = 5.416667!
        Me.txtFeeDescription.Name = "txtFeeDescription"
        Me.txtFeeDescription.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtFeeDescription.Tag = ""
        Me.txtFeeDescription.Text = "FeeDescription"
        Me.txtFeeDescription.Top = 0.0!
        Me.txtFeeDescription.Width = 1.25!
        '
        'txtTotalAmount
        '
        Me.txtTotalAmount.DataField = "FeeAmount"
        Me.txtTotalAmount.Height = 0.1666667!
        Me.txtTotalAmount.Left = 7.375!
        Me.txtTotalAmount.Name = "txtTotalAmount"
        Me.txtTotalAmount.OutputFormat = resources.GetString("txtTotalAmount.OutputFormat")
        Me.txtTotalAmount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        Me.txtTotalAmount.Tag = ""
        Me.txtTotalAmount.Text = "FeeAmount"
        Me.txtTotalAmount.Top = 0.0!
        Me.txtTotalAmount.Width = 0.5833333!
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
        Me.txtFixedFeeType.Top = 0.0!
        Me.txtFixedFeeType.Width = 0.5!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 1.657009E-05!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.rptProviderNOA_subOtherRates, Me.Label225, Me.Line226, Me.Label227, Me.Label228, Me.Label229, Me.Line230, Me.Label231, Me.Label232})
        Me.GroupFooter1.Height = 0.6666667!
        Me.GroupFooter1.KeepTogether = True
        Me.GroupFooter1.Name = "GroupFooter1"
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
        Me.rptProviderNOA_subOtherRates.Width = 7.938194!
        '
        'Label225
        '
        Me.Label225.Height = 0.2083333!
        Me.Label225.HyperLink = Nothing
        Me.Label225.Left = 0.04166668!
        Me.Label225.Name = "Label225"
        Me.Label225.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label225.Tag = ""
        Me.Label225.Text = "Other Rates"
        Me.Label225.Top = 0.04166668!
        Me.Label225.Width = 2.416667!
        '
        'Line226
        '
        Me.Line226.Height = 0.0!
        Me.Line226.Left = 0.0!
        Me.Line226.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line226.LineWeight = 2.0!
        Me.Line226.Name = "Line226"
        Me.Line226.Tag = ""
        Me.Line226.Top = 0.25!
        Me.Line226.Width = 7.958333!
        Me.Line226.X1 = 0.0!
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
        Me.Label227.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label227.Tag = ""
        Me.Label227.Text = "FT/PT"
        Me.Label227.Top = 0.2916667!
        Me.Label227.Width = 0.6666667!
        '
        'Label228
        '
        Me.Label228.Height = 0.15625!
        Me.Label228.HyperLink = Nothing
        Me.Label228.Left = 2.041667!
        Me.Label228.Name = "Label228"
        Me.Label228.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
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
        Me.Label229.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label229.Tag = ""
        Me.Label229.Text = "Rate Type"
        Me.Label229.Top = 0.2916667!
        Me.Label229.Width = 0.75!
        '
        'Line230
        '
        Me.Line230.Height = 0.0!
        Me.Line230.Left = 0.01041667!
        Me.Line230.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line230.LineWeight = 0.0!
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
        Me.Label231.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label231.Tag = ""
        Me.Label231.Text = "Description"
        Me.Label231.Top = 0.2916667!
        Me.Label231.Width = 1.25!
        '
        'Label232
        '
        Me.Label232.Height = 0.15625!
        Me.Label232.HyperLink = Nothing
        Me.Label232.Left = 7.291667!
        Me.Label232.Name = "Label232"
        Me.Label232.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set" &
    ": 1"
        Me.Label232.Tag = ""
        Me.Label232.Text = "Rate"
        Me.Label232.Top = 0.2916667!
        Me.Label232.Width = 0.6666667!
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Height = 0.0!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNoFixedFees_Footer, Me.txtRegWeeklyHours, Me.Label172, Me.txtVacWeeklyHours, Me.Label174, Me.txtFeeTotal, Me.lblFeeTotal, Me.Line1})
        Me.GroupFooter2.KeepTogether = True
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'txtNoFixedFees_Footer
        '
        Me.txtNoFixedFees_Footer.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoFixedFees_Footer.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoFixedFees_Footer.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoFixedFees_Footer.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoFixedFees_Footer.DataField = "NoFixedFees"
        Me.txtNoFixedFees_Footer.Height = 0.1666667!
        Me.txtNoFixedFees_Footer.Left = 4.208333!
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
        Me.txtRegWeeklyHours.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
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
        Me.Label172.Text = "Total Hours:"
        Me.Label172.Top = 0.04166668!
        Me.Label172.Width = 0.7916667!
        '
        'txtVacWeeklyHours
        '
        Me.txtVacWeeklyHours.DataField = "VacWeeklyHours"
        Me.txtVacWeeklyHours.Height = 0.1666667!
        Me.txtVacWeeklyHours.Left = 3.625!
        Me.txtVacWeeklyHours.Name = "txtVacWeeklyHours"
        Me.txtVacWeeklyHours.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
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
        Me.Label174.Text = "Total Hours:"
        Me.Label174.Top = 0.04166668!
        Me.Label174.Width = 0.7916667!
        '
        'txtFeeTotal
        '
        Me.txtFeeTotal.DataField = "FeeTotal"
        Me.txtFeeTotal.Height = 0.1666667!
        Me.txtFeeTotal.Left = 7.25!
        Me.txtFeeTotal.Name = "txtFeeTotal"
        Me.txtFeeTotal.OutputFormat = resources.GetString("txtFeeTotal.OutputFormat")
        Me.txtFeeTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        Me.txtFeeTotal.Tag = ""
        Me.txtFeeTotal.Text = "FeeTotal"
        Me.txtFeeTotal.Top = 0.04166668!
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
        Me.lblFeeTotal.Text = "Fee Total:"
        Me.lblFeeTotal.Top = 0.04166668!
        Me.lblFeeTotal.Width = 2.333333!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.0!
        Me.Line1.Width = 7.958333!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.958333!
        Me.Line1.Y1 = 0.0!
        Me.Line1.Y2 = 0.0!
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Height = 0.0!
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNotes, Me.Label234, Me.Line235})
        Me.GroupFooter3.Height = 0.4688!
        Me.GroupFooter3.KeepTogether = True
        Me.GroupFooter3.Name = "GroupFooter3"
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
        Me.Label234.Text = "Schedule Notes"
        Me.Label234.Top = 0.04166668!
        Me.Label234.Width = 2.416667!
        '
        'Line235
        '
        Me.Line235.Height = 0.0!
        Me.Line235.Left = 0.0!
        Me.Line235.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line235.LineWeight = 2.0!
        Me.Line235.Name = "Line235"
        Me.Line235.Tag = ""
        Me.Line235.Top = 0.25!
        Me.Line235.Width = 7.958333!
        Me.Line235.X1 = 0.0!
        Me.Line235.X2 = 7.958333!
        Me.Line235.Y1 = 0.25!
        Me.Line235.Y2 = 0.25!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label8, Me.Line11, Me.ChildName, Me.Label142, Me.ScheduleStart, Me.Label71, Me.txtScheduleID, Me.Label115, Me.txtFamilyName, Me.Label141, Me.txtProviderID, Me.Label121, Me.txtFamilyID, Me.Label74, Me.txtChildID, Me.Label119, Me.Label68, Me.txtProviderType, Me.Label151, Me.txtRegRateType, Me.txtVacRateType, Me.txtFTRate, Me.lblFT, Me.txtPTRate, Me.lblPT, Me.txtVacRate, Me.lblVFT, Me.txtVacPTRate, Me.lblVPT, Me.lnRates, Me.lnVRates, Me.lblStartTime, Me.lblStopTime, Me.lblDayOfWeek, Me.lblVStartTime, Me.lblVStopTime, Me.lblVDayOfWeek, Me.lblFixedFees, Me.lnFixedFees, Me.lblFixedFeeDescription, Me.lblFixedFeeDate, Me.lblFixedFeeType, Me.lblFixedFeeAmount, Me.lblRegularSchedule, Me.lblRegularRates, Me.lblVacationSchedule, Me.lblVacationRates, Me.Label233, Me.txtNoFixedFees_Header, Me.Label242, Me.txtSecondaryFamilyName, Me.Label244, Me.txtLogoFile, Me.ProviderName, Me.Address, Me.Text251, Me.Label1, Me.Text254, Me.txtCityStateZip, Me.Line2, Me.Line3, Me.Line4, Me.TextBox11, Me.LogoImage})
        Me.ProviderIDHeader.Height = 4.354167!
        Me.ProviderIDHeader.KeepTogether = True
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'Label8
        '
        Me.Label8.Height = 0.3541667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.0!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "background-color: White; color: Navy; font-family: Times New Roman; font-size: 20" &
    "pt; font-style: italic; font-weight: bold; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Provider Notification"
        Me.Label8.Top = 1.625917!
        Me.Label8.Width = 3.25!
        '
        'Line11
        '
        Me.Line11.Height = 0.0!
        Me.Line11.Left = 0.0!
        Me.Line11.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Line11.LineWeight = 2.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 1.261334!
        Me.Line11.Width = 7.979167!
        Me.Line11.X1 = 0.0!
        Me.Line11.X2 = 7.979167!
        Me.Line11.Y1 = 1.261334!
        Me.Line11.Y2 = 1.261334!
        '
        'ChildName
        '
        Me.ChildName.DataField = "ChildName"
        Me.ChildName.Height = 0.1666667!
        Me.ChildName.Left = 5.5!
        Me.ChildName.Name = "ChildName"
        Me.ChildName.Style = "color: Black; font-weight: bold; text-align: left; white-space: nowrap"
        Me.ChildName.Tag = ""
        Me.ChildName.Text = "ChildName"
        Me.ChildName.Top = 2.261334!
        Me.ChildName.Width = 2.458333!
        '
        'Label142
        '
        Me.Label142.Height = 0.1666667!
        Me.Label142.HyperLink = Nothing
        Me.Label142.Left = 4.583333!
        Me.Label142.Name = "Label142"
        Me.Label142.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label142.Tag = ""
        Me.Label142.Text = "Child:"
        Me.Label142.Top = 2.261334!
        Me.Label142.Width = 0.875!
        '
        'ScheduleStart
        '
        Me.ScheduleStart.DataField = "StartDate"
        Me.ScheduleStart.Height = 0.1666667!
        Me.ScheduleStart.Left = 5.5!
        Me.ScheduleStart.Name = "ScheduleStart"
        Me.ScheduleStart.OutputFormat = resources.GetString("ScheduleStart.OutputFormat")
        Me.ScheduleStart.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.ScheduleStart.Tag = ""
        Me.ScheduleStart.Text = "StartDate"
        Me.ScheduleStart.Top = 3.011334!
        Me.ScheduleStart.Width = 0.8333333!
        '
        'Label71
        '
        Me.Label71.Height = 0.1770833!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 4.583333!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label71.Tag = ""
        Me.Label71.Text = "Starting on:"
        Me.Label71.Top = 3.011334!
        Me.Label71.Width = 0.875!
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
        Me.txtScheduleID.Top = 1.344667!
        Me.txtScheduleID.Width = 0.4583333!
        '
        'Label115
        '
        Me.Label115.Height = 0.1666667!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 7.083333!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right; ddo-char-set: 1"
        Me.Label115.Tag = ""
        Me.Label115.Text = "Sch ID:"
        Me.Label115.Top = 1.344667!
        Me.Label115.Width = 0.4166667!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 5.5!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "color: Black; font-weight: normal; text-align: left; white-space: nowrap; ddo-cha" &
    "r-set: 1"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 2.511334!
        Me.txtFamilyName.Width = 2.458333!
        '
        'Label141
        '
        Me.Label141.Height = 0.1666667!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 4.583333!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label141.Tag = ""
        Me.Label141.Text = "Parent A:"
        Me.Label141.Top = 2.511334!
        Me.Label141.Width = 0.875!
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
        Me.txtProviderID.Top = 1.344667!
        Me.txtProviderID.Width = 0.375!
        '
        'Label121
        '
        Me.Label121.Height = 0.1666667!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 6.25!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right; ddo-char-set: 1"
        Me.Label121.Tag = ""
        Me.Label121.Text = "Pro ID:"
        Me.Label121.Top = 1.344667!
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
        Me.txtFamilyID.Top = 1.344667!
        Me.txtFamilyID.Width = 0.625!
        '
        'Label74
        '
        Me.Label74.Height = 0.1666667!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 5.125!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right; ddo-char-set: 1"
        Me.Label74.Tag = ""
        Me.Label74.Text = "Fam ID:"
        Me.Label74.Top = 1.344667!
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
        Me.txtChildID.Top = 1.344667!
        Me.txtChildID.Width = 0.625!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.0!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right; ddo-char-set: 1"
        Me.Label119.Tag = ""
        Me.Label119.Text = "Chi ID:"
        Me.Label119.Top = 1.344667!
        Me.Label119.Width = 0.4166667!
        '
        'Label68
        '
        Me.Label68.Height = 0.2083333!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 4.583333!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
        Me.Label68.Tag = ""
        Me.Label68.Text = "Care has been approved for:"
        Me.Label68.Top = 2.011334!
        Me.Label68.Width = 1.958333!
        '
        'txtProviderType
        '
        Me.txtProviderType.DataField = "ProviderType"
        Me.txtProviderType.Height = 0.1666667!
        Me.txtProviderType.Left = 5.5!
        Me.txtProviderType.Name = "txtProviderType"
        Me.txtProviderType.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtProviderType.Tag = ""
        Me.txtProviderType.Text = "ProviderType"
        Me.txtProviderType.Top = 1.594667!
        Me.txtProviderType.Width = 2.458333!
        '
        'Label151
        '
        Me.Label151.Height = 0.15625!
        Me.Label151.HyperLink = Nothing
        Me.Label151.Left = 4.583333!
        Me.Label151.Name = "Label151"
        Me.Label151.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right; ddo-char-set: 1"
        Me.Label151.Tag = ""
        Me.Label151.Text = "Provider Type:"
        Me.Label151.Top = 1.594667!
        Me.Label151.Width = 0.875!
        '
        'txtRegRateType
        '
        Me.txtRegRateType.DataField = "RegRateType"
        Me.txtRegRateType.Height = 0.1666667!
        Me.txtRegRateType.Left = 1.708333!
        Me.txtRegRateType.Name = "txtRegRateType"
        Me.txtRegRateType.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtRegRateType.Tag = ""
        Me.txtRegRateType.Text = "RegRateType"
        Me.txtRegRateType.Top = 3.636334!
        Me.txtRegRateType.Width = 0.6976671!
        '
        'txtVacRateType
        '
        Me.txtVacRateType.DataField = "VacRateType"
        Me.txtVacRateType.Height = 0.1666667!
        Me.txtVacRateType.Left = 4.166667!
        Me.txtVacRateType.Name = "txtVacRateType"
        Me.txtVacRateType.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtVacRateType.Tag = ""
        Me.txtVacRateType.Text = "VacRateType"
        Me.txtVacRateType.Top = 3.636334!
        Me.txtVacRateType.Width = 0.6253333!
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
        Me.txtFTRate.Top = 3.844667!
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
        Me.lblFT.Text = "FT:"
        Me.lblFT.Top = 3.844667!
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
        Me.txtPTRate.Top = 3.844667!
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
        Me.lblPT.Text = "PT:"
        Me.lblPT.Top = 3.844667!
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
        Me.txtVacRate.Top = 3.844667!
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
        Me.lblVFT.Text = "FT:"
        Me.lblVFT.Top = 3.844667!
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
        Me.txtVacPTRate.Top = 3.844667!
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
        Me.lblVPT.Text = "PT:"
        Me.lblVPT.Top = 3.844667!
        Me.lblVPT.Width = 0.25!
        '
        'lnRates
        '
        Me.lnRates.Height = 0.0!
        Me.lnRates.Left = 0.0!
        Me.lnRates.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lnRates.LineWeight = 2.0!
        Me.lnRates.Name = "lnRates"
        Me.lnRates.Tag = ""
        Me.lnRates.Top = 4.011334!
        Me.lnRates.Width = 2.1875!
        Me.lnRates.X1 = 0.0!
        Me.lnRates.X2 = 2.1875!
        Me.lnRates.Y1 = 4.011334!
        Me.lnRates.Y2 = 4.011334!
        '
        'lnVRates
        '
        Me.lnVRates.Height = 0.0!
        Me.lnVRates.Left = 2.40625!
        Me.lnVRates.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lnVRates.LineWeight = 2.0!
        Me.lnVRates.Name = "lnVRates"
        Me.lnVRates.Tag = ""
        Me.lnVRates.Top = 4.011334!
        Me.lnVRates.Width = 2.197917!
        Me.lnVRates.X1 = 2.40625!
        Me.lnVRates.X2 = 4.604167!
        Me.lnVRates.Y1 = 4.011334!
        Me.lnVRates.Y2 = 4.011334!
        '
        'lblStartTime
        '
        Me.lblStartTime.DataField = "StarTime"
        Me.lblStartTime.Height = 0.15625!
        Me.lblStartTime.HyperLink = Nothing
        Me.lblStartTime.Left = 0.875!
        Me.lblStartTime.Name = "lblStartTime"
        Me.lblStartTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
        Me.lblStartTime.Tag = ""
        Me.lblStartTime.Text = "Start Time"
        Me.lblStartTime.Top = 4.053001!
        Me.lblStartTime.Width = 0.6354167!
        '
        'lblStopTime
        '
        Me.lblStopTime.Height = 0.15625!
        Me.lblStopTime.HyperLink = Nothing
        Me.lblStopTime.Left = 1.5!
        Me.lblStopTime.Name = "lblStopTime"
        Me.lblStopTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
        Me.lblStopTime.Tag = ""
        Me.lblStopTime.Text = "Stop Time"
        Me.lblStopTime.Top = 4.053001!
        Me.lblStopTime.Width = 0.6666667!
        '
        'lblDayOfWeek
        '
        Me.lblDayOfWeek.DataField = "Day of Week"
        Me.lblDayOfWeek.Height = 0.15625!
        Me.lblDayOfWeek.HyperLink = Nothing
        Me.lblDayOfWeek.Left = 0.04166668!
        Me.lblDayOfWeek.Name = "lblDayOfWeek"
        Me.lblDayOfWeek.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblDayOfWeek.Tag = ""
        Me.lblDayOfWeek.Text = "Day of Week"
        Me.lblDayOfWeek.Top = 4.053001!
        Me.lblDayOfWeek.Width = 0.7916667!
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
        Me.lblVStartTime.Text = "Start Time"
        Me.lblVStartTime.Top = 4.053001!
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
        Me.lblVStopTime.Text = "Stop Time"
        Me.lblVStopTime.Top = 4.053001!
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
        Me.lblVDayOfWeek.Text = "Day of Week"
        Me.lblVDayOfWeek.Top = 4.053001!
        Me.lblVDayOfWeek.Width = 0.7916667!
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
        Me.lblFixedFees.Text = "Fixed Fees"
        Me.lblFixedFees.Top = 3.803!
        Me.lblFixedFees.Width = 2.416667!
        '
        'lnFixedFees
        '
        Me.lnFixedFees.Height = 0.0!
        Me.lnFixedFees.Left = 4.791667!
        Me.lnFixedFees.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lnFixedFees.LineWeight = 2.0!
        Me.lnFixedFees.Name = "lnFixedFees"
        Me.lnFixedFees.Tag = ""
        Me.lnFixedFees.Top = 4.011334!
        Me.lnFixedFees.Width = 3.177083!
        Me.lnFixedFees.X1 = 4.791667!
        Me.lnFixedFees.X2 = 7.96875!
        Me.lnFixedFees.Y1 = 4.011334!
        Me.lnFixedFees.Y2 = 4.011334!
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
        Me.lblFixedFeeDescription.Text = "Fee Description"
        Me.lblFixedFeeDescription.Top = 4.053001!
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
        Me.lblFixedFeeDate.Text = "Date"
        Me.lblFixedFeeDate.Top = 4.053001!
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
        Me.lblFixedFeeType.Text = "Type"
        Me.lblFixedFeeType.Top = 4.053001!
        Me.lblFixedFeeType.Width = 0.4895833!
        '
        'lblFixedFeeAmount
        '
        Me.lblFixedFeeAmount.Height = 0.15625!
        Me.lblFixedFeeAmount.HyperLink = Nothing
        Me.lblFixedFeeAmount.Left = 7.291667!
        Me.lblFixedFeeAmount.Name = "lblFixedFeeAmount"
        Me.lblFixedFeeAmount.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
        Me.lblFixedFeeAmount.Tag = ""
        Me.lblFixedFeeAmount.Text = "Amount"
        Me.lblFixedFeeAmount.Top = 4.053001!
        Me.lblFixedFeeAmount.Width = 0.6666667!
        '
        'lblRegularSchedule
        '
        Me.lblRegularSchedule.Height = 0.1875!
        Me.lblRegularSchedule.HyperLink = Nothing
        Me.lblRegularSchedule.Left = 0.04166668!
        Me.lblRegularSchedule.Name = "lblRegularSchedule"
        Me.lblRegularSchedule.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.lblRegularSchedule.Tag = ""
        Me.lblRegularSchedule.Text = "Regular Schedule"
        Me.lblRegularSchedule.Top = 3.6155!
        Me.lblRegularSchedule.Width = 1.208333!
        '
        'lblRegularRates
        '
        Me.lblRegularRates.Height = 0.1875!
        Me.lblRegularRates.HyperLink = Nothing
        Me.lblRegularRates.Left = 1.125!
        Me.lblRegularRates.Name = "lblRegularRates"
        Me.lblRegularRates.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.lblRegularRates.Tag = ""
        Me.lblRegularRates.Text = "Rates @"
        Me.lblRegularRates.Top = 3.6155!
        Me.lblRegularRates.Width = 0.5729167!
        '
        'lblVacationSchedule
        '
        Me.lblVacationSchedule.Height = 0.1875!
        Me.lblVacationSchedule.HyperLink = Nothing
        Me.lblVacationSchedule.Left = 2.458333!
        Me.lblVacationSchedule.Name = "lblVacationSchedule"
        Me.lblVacationSchedule.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.lblVacationSchedule.Tag = ""
        Me.lblVacationSchedule.Text = "Vacation Schedule"
        Me.lblVacationSchedule.Top = 3.6155!
        Me.lblVacationSchedule.Width = 1.302083!
        '
        'lblVacationRates
        '
        Me.lblVacationRates.Height = 0.1875!
        Me.lblVacationRates.HyperLink = Nothing
        Me.lblVacationRates.Left = 3.583333!
        Me.lblVacationRates.MultiLine = False
        Me.lblVacationRates.Name = "lblVacationRates"
        Me.lblVacationRates.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.lblVacationRates.Tag = ""
        Me.lblVacationRates.Text = "Rates @"
        Me.lblVacationRates.Top = 3.6155!
        Me.lblVacationRates.Width = 0.5729167!
        '
        'Label233
        '
        Me.Label233.Height = 0.3541667!
        Me.Label233.HyperLink = Nothing
        Me.Label233.Left = 0.0!
        Me.Label233.Name = "Label233"
        Me.Label233.Style = "background-color: White; color: Navy; font-family: Times New Roman; font-size: 20" &
    "pt; font-style: italic; font-weight: bold; text-align: left"
        Me.Label233.Tag = ""
        Me.Label233.Text = "Approval"
        Me.Label233.Top = 1.303!
        Me.Label233.Width = 3.25!
        '
        'txtNoFixedFees_Header
        '
        Me.txtNoFixedFees_Header.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoFixedFees_Header.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoFixedFees_Header.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoFixedFees_Header.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoFixedFees_Header.DataField = "NoFixedFees"
        Me.txtNoFixedFees_Header.Height = 0.1666667!
        Me.txtNoFixedFees_Header.Left = 4.156!
        Me.txtNoFixedFees_Header.Name = "txtNoFixedFees_Header"
        Me.txtNoFixedFees_Header.Style = "background-color: #80FFFF; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.txtNoFixedFees_Header.Tag = ""
        Me.txtNoFixedFees_Header.Text = "NoFixedFees"
        Me.txtNoFixedFees_Header.Top = 2.303!
        Me.txtNoFixedFees_Header.Visible = False
        Me.txtNoFixedFees_Header.Width = 0.3023329!
        '
        'Label242
        '
        Me.Label242.Height = 0.2080001!
        Me.Label242.HyperLink = Nothing
        Me.Label242.Left = 4.583333!
        Me.Label242.Name = "Label242"
        Me.Label242.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    "; ddo-char-set: 1"
        Me.Label242.Tag = ""
        Me.Label242.Text = "Resource Specialist:"
        Me.Label242.Top = 1.803!
        Me.Label242.Width = 1.208333!
        '
        'txtSecondaryFamilyName
        '
        Me.txtSecondaryFamilyName.DataField = "SecondaryFamilyName"
        Me.txtSecondaryFamilyName.Height = 0.1666667!
        Me.txtSecondaryFamilyName.Left = 5.5!
        Me.txtSecondaryFamilyName.Name = "txtSecondaryFamilyName"
        Me.txtSecondaryFamilyName.Style = "color: Black; font-weight: normal; text-align: left; white-space: nowrap; ddo-c" &
    "har-set: 1"
        Me.txtSecondaryFamilyName.Tag = ""
        Me.txtSecondaryFamilyName.Text = "SecondaryFamilyName"
        Me.txtSecondaryFamilyName.Top = 2.761334!
        Me.txtSecondaryFamilyName.Width = 2.458333!
        '
        'Label244
        '
        Me.Label244.Height = 0.1666667!
        Me.Label244.HyperLink = Nothing
        Me.Label244.Left = 4.583333!
        Me.Label244.Name = "Label244"
        Me.Label244.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label244.Tag = ""
        Me.Label244.Text = "Parent B:"
        Me.Label244.Top = 2.761334!
        Me.Label244.Width = 0.875!
        '
        'txtLogoFile
        '
        Me.txtLogoFile.DataField = "PlacerLogoFile"
        Me.txtLogoFile.Height = 0.2083333!
        Me.txtLogoFile.Left = 5.041667!
        Me.txtLogoFile.Name = "txtLogoFile"
        Me.txtLogoFile.Style = "background-color: Navy; color: Yellow; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtLogoFile.Tag = ""
        Me.txtLogoFile.Text = "PlacerLogoFile"
        Me.txtLogoFile.Top = 0.2196672!
        Me.txtLogoFile.Visible = False
        Me.txtLogoFile.Width = 0.7083333!
        '
        'ProviderName
        '
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.2083333!
        Me.ProviderName.Left = 0.0833!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.ProviderName.Tag = ""
        Me.ProviderName.Text = "ProviderName"
        Me.ProviderName.Top = 2.094!
        Me.ProviderName.Width = 3.375!
        '
        'Address
        '
        Me.Address.DataField = "ProviderAddress"
        Me.Address.Height = 0.2083333!
        Me.Address.Left = 0.0833!
        Me.Address.Name = "Address"
        Me.Address.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.Address.Tag = ""
        Me.Address.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2]"
        Me.Address.Top = 2.344!
        Me.Address.Width = 3.6767!
        '
        'Text251
        '
        Me.Text251.DataField = "SpecialistName"
        Me.Text251.Height = 0.1667!
        Me.Text251.Left = 5.8333!
        Me.Text251.Name = "Text251"
        Me.Text251.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Text251.Tag = ""
        Me.Text251.Text = "SpecialistName"
        Me.Text251.Top = 1.8023!
        Me.Text251.Width = 2.125!
        '
        'Label1
        '
        Me.Label1.Height = 0.1770833!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 6.375!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Ending on:"
        Me.Label1.Top = 3.0107!
        Me.Label1.Width = 0.7083!
        '
        'Text254
        '
        Me.Text254.DataField = "StopDate"
        Me.Text254.Height = 0.1666667!
        Me.Text254.Left = 7.125!
        Me.Text254.Name = "Text254"
        Me.Text254.OutputFormat = resources.GetString("Text254.OutputFormat")
        Me.Text254.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text254.Tag = ""
        Me.Text254.Text = "StopDate"
        Me.Text254.Top = 3.0107!
        Me.Text254.Width = 0.8333333!
        '
        'txtCityStateZip
        '
        Me.txtCityStateZip.DataField = "ProviderCityStateZip"
        Me.txtCityStateZip.Height = 0.2083!
        Me.txtCityStateZip.Left = 0.0833!
        Me.txtCityStateZip.Name = "txtCityStateZip"
        Me.txtCityStateZip.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtCityStateZip.Tag = ""
        Me.txtCityStateZip.Text = "=FixCityStateZip([ProviderCity],[ProviderState],[ProviderZipCode])"
        Me.txtCityStateZip.Top = 2.594!
        Me.txtCityStateZip.Width = 3.375!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineColor = System.Drawing.Color.Navy
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 4.271!
        Me.Line2.Width = 2.187!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 2.187!
        Me.Line2.Y1 = 4.271!
        Me.Line2.Y2 = 4.271!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 2.458!
        Me.Line3.LineColor = System.Drawing.Color.Navy
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 4.271!
        Me.Line3.Width = 2.146!
        Me.Line3.X1 = 2.458!
        Me.Line3.X2 = 4.604!
        Me.Line3.Y1 = 4.271!
        Me.Line3.Y2 = 4.271!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 4.833!
        Me.Line4.LineColor = System.Drawing.Color.Navy
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 4.271!
        Me.Line4.Width = 3.146001!
        Me.Line4.X1 = 4.833!
        Me.Line4.X2 = 7.979001!
        Me.Line4.Y1 = 4.271!
        Me.Line4.Y2 = 4.271!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "PlacerNOANotes"
        Me.TextBox11.Height = 0.3646!
        Me.TextBox11.Left = 0.0833!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    "; ddo-char-set: 1"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "PlacerNOANotes"
        Me.TextBox11.Top = 3.219!
        Me.TextBox11.Width = 7.875!
        '
        'LogoImage
        '
        Me.LogoImage.Height = 1.125!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0.0!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0.052!
        Me.LogoImage.Width = 1.407!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'NOAPageHeader
        '
        Me.NOAPageHeader.Height = 0.0!
        Me.NOAPageHeader.Name = "NOAPageHeader"
        '
        'NOAPageFooter
        '
        Me.NOAPageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox2, Me.TextBox3, Me.Label2, Me.Label3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.Label4, Me.TextBox7, Me.Label5, Me.TextBox8, Me.Label6, Me.Label7, Me.Label9, Me.Label10, Me.Label21, Me.Line5, Me.Line8, Me.TextBox9, Me.Label22, Me.TextBox10, Me.TextBox12})
        Me.NOAPageFooter.Height = 1.947916!
        Me.NOAPageFooter.Name = "NOAPageFooter"
        Me.NOAPageFooter.PrintAtBottom = True
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "PrintDate"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 7.229167!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "Date()"
        Me.TextBox2.Top = 1.052083!
        Me.TextBox2.Width = 0.7083333!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "EffectiveDate"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 0.8541667!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "EffectiveDate"
        Me.TextBox3.Top = 1.041667!
        Me.TextBox3.Width = 1.083333!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.02083325!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: bold; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Effective Date:"
        Me.Label2.Top = 1.041667!
        Me.Label2.Width = 0.7916667!
        '
        'Label3
        '
        Me.Label3.Height = 0.1666667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 6.520833!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: normal; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Date Printed:"
        Me.Label3.Top = 1.041667!
        Me.Label3.Width = 0.7083333!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "PlacerAgencyPhone"
        Me.TextBox4.Height = 0.2083333!
        Me.TextBox4.Left = 0.8541667!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Navy; font-size: 12pt; font-weight: bold; text-align: left"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "PlacerAgencyPhone"
        Me.TextBox4.Top = 1.739583!
        Me.TextBox4.Width = 6.708333!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "PlacerAgencyAddress"
        Me.TextBox5.Height = 0.2083333!
        Me.TextBox5.Left = 0.8541667!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Navy; font-size: 12pt; font-weight: bold; text-align: left"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "PlacerAgencyAddress"
        Me.TextBox5.Top = 1.53125!
        Me.TextBox5.Width = 6.708333!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "SpecialistPhoneNumber"
        Me.TextBox6.Height = 0.2083333!
        Me.TextBox6.Left = 0.4791666!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "SpecialistPhone"
        Me.TextBox6.Top = 0.7083333!
        Me.TextBox6.Width = 1.166667!
        '
        'Label4
        '
        Me.Label4.Height = 0.2083333!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.02083325!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-style: italic; fon" &
    "t-weight: normal; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Phone:"
        Me.Label4.Top = 0.7083333!
        Me.Label4.Width = 0.4166667!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "AgencyFaxNumber"
        Me.TextBox7.Height = 0.2083333!
        Me.TextBox7.Left = 2.103833!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "FaxNumber"
        Me.TextBox7.Top = 0.7083333!
        Me.TextBox7.Width = 1.166667!
        '
        'Label5
        '
        Me.Label5.Height = 0.2083333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 1.770833!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-style: italic; fon" &
    "t-weight: normal; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Fax:"
        Me.Label5.Top = 0.7083333!
        Me.Label5.Width = 0.2920001!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "CreationDate"
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 7.229167!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        Me.TextBox8.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "CreationDate"
        Me.TextBox8.Top = -7.450581E-09!
        Me.TextBox8.Width = 0.75!
        '
        'Label6
        '
        Me.Label6.Height = 0.25!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.02083325!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "AUTHORIZED SIGNATURE"
        Me.Label6.Top = -7.450581E-09!
        Me.Label6.Width = 1.666667!
        '
        'Label7
        '
        Me.Label7.Height = 0.25!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.02083325!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Please keep for your records.  If you have any questions regarding the above acti" &
    "on, please contact the Resource Specialist."
        Me.Label7.Top = 0.4583333!
        Me.Label7.Width = 7.958333!
        '
        'Label9
        '
        Me.Label9.Height = 0.1666667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.02083325!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: bold; text-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Effective Date:"
        Me.Label9.Top = 1.041667!
        Me.Label9.Width = 0.7916667!
        '
        'Label10
        '
        Me.Label10.Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 6.520833!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: bold; text-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Date Printed:"
        Me.Label10.Top = 1.041667!
        Me.Label10.Width = 0.7083333!
        '
        'Label21
        '
        Me.Label21.Height = 0.2083333!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 6.6875!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = "DATE"
        Me.Label21.Top = -7.450581E-09!
        Me.Label21.Width = 0.4583333!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 1.6875!
        Me.Line5.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line5.LineWeight = 0.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0.1666666!
        Me.Line5.Width = 4.916667!
        Me.Line5.X1 = 1.6875!
        Me.Line5.X2 = 6.604167!
        Me.Line5.Y1 = 0.1666666!
        Me.Line5.Y2 = 0.1666666!
        '
        'Line8
        '
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 7.1875!
        Me.Line8.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line8.LineWeight = 0.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 0.1666666!
        Me.Line8.Width = 0.7916665!
        Me.Line8.X1 = 7.1875!
        Me.Line8.X2 = 7.979167!
        Me.Line8.Y1 = 0.1666666!
        Me.Line8.Y2 = 0.1666666!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "PlacerAgencyAddress"
        Me.TextBox9.Height = 0.2083333!
        Me.TextBox9.Left = 0.8541667!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "color: Navy; font-size: 12pt; font-weight: bold; text-align: left"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "PlacerAgencyAddress"
        Me.TextBox9.Top = 1.53125!
        Me.TextBox9.Width = 6.708333!
        '
        'Label22
        '
        Me.Label22.Height = 0.2083333!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.02083325!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-style: italic; fon" &
    "t-weight: normal; text-align: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Phone:"
        Me.Label22.Top = 0.7083333!
        Me.Label22.Width = 0.4166667!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "ContractingTech"
        Me.TextBox10.Height = 0.1875!
        Me.TextBox10.Left = 1.6875!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "ContractingTech"
        Me.TextBox10.Top = 0.2083333!
        Me.TextBox10.Width = 4.916667!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "PlacerAgencyName"
        Me.TextBox12.Height = 0.2083333!
        Me.TextBox12.Left = 0.8538333!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "color: Navy; font-size: 12pt; font-weight: bold; text-align: left"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "PlacerAgencyName"
        Me.TextBox12.Top = 1.323333!
        Me.TextBox12.Width = 6.708333!
        '
        'ProviderNOAReport_Placer
        '
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.MasterReport = False
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.NOAPageHeader)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.NOAPageFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtRegularStartTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularWeekDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularStopTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationStartTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationWeekDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationStopTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFixedFeeType, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScheduleStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacRateType, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.lblRegularSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRegularRates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVacationSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVacationRates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label233, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoFixedFees_Header, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSecondaryFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label244, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogoFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text251, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text254, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class

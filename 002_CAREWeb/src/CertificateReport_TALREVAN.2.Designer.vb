Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Partial Class CertificateReport_TALREVAN
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CertificateReport_TALREVAN))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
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
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lnDayTime = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lnVDayTime = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lnFixedFeeLabels = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.txtCreationDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label107 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCurrentDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label168 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label169 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label238 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line239 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line240 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtFooterAgency1_Location = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency1_Telephone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency1_Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency1_Website = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency2_Location = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency2_Telephone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency2_Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency5_Location = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency5_Telephone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency5_Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency6_Location = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency6_Telephone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency6_Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.NotesFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label234 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line235 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtNotes = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.RMRFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CertificateReport_TALREVAN_RMR = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.OtherRateFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNOAReport_OtherRates = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Label225 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line226 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label227 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label228 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label229 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line230 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label231 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label232 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TotalHoursFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.lblFixedFeeTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lnFixedFee_3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupHeader5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.NOAPageHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFixedFees = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lnFixedFee = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblFixedFeeDescription = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFixedFeeDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFixedFeeType = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFixedFeeAmount = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNoFixedFees_Header = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lnFixedFee_2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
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
        CType(Me.txtCreationDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurrentDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label238, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency1_Location, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency1_Telephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency1_Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency1_Website, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency2_Location, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency2_Telephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency2_Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency5_Location, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency5_Telephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency5_Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency6_Location, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency6_Telephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency6_Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFixedFeeTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFixedFees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFixedFeeDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFixedFeeDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFixedFeeType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFixedFeeAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoFixedFees_Header, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanShrink = True
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtRegularStartTime, Me.txtRegularWeekDay, Me.txtRegularStopTime, Me.txtVacationStartTime, Me.txtVacationWeekDay, Me.txtVacationStopTime, Me.txtFeeDate, Me.txtFeeDescription, Me.txtTotalAmount, Me.txtFixedFeeType})
        Me.Detail.Height = 0.1666667!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtRegularStartTime
        '
        Me.txtRegularStartTime.DataField = "RegularStartTime"
        Me.txtRegularStartTime.Height = 0.1666667!
        Me.txtRegularStartTime.Left = 0.875!
        Me.txtRegularStartTime.Name = "txtRegularStartTime"
        Me.txtRegularStartTime.OutputFormat = resources.GetString("txtRegularStartTime.OutputFormat")
        Me.txtRegularStartTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
        Me.txtRegularStartTime.Tag = ""
        Me.txtRegularStartTime.Text = "RegularStartTime"
        Me.txtRegularStartTime.Top = 0.0!
        Me.txtRegularStartTime.Width = 0.625!
        '
        'txtRegularWeekDay
        '
        Me.txtRegularWeekDay.DataField = "RegularWeekDay"
        Me.txtRegularWeekDay.Height = 0.1666667!
        Me.txtRegularWeekDay.Left = 0.04166667!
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
        Me.txtRegularStopTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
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
        Me.txtVacationStartTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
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
        Me.txtVacationStopTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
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
        Me.txtFeeDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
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
        Me.txtFeeDescription.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtFeeDescription.Tag = ""
        Me.txtFeeDescription.Text = "FeeDescription"
        Me.txtFeeDescription.Top = 0.0!
        Me.txtFeeDescription.Width = 1.25!
        '
        'txtTotalAmount
        '
        Me.txtTotalAmount.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtTotalAmount.DataField = "FeeAmount"
        Me.txtTotalAmount.Height = 0.1666667!
        Me.txtTotalAmount.Left = 7.375!
        Me.txtTotalAmount.Name = "txtTotalAmount"
        Me.txtTotalAmount.OutputFormat = resources.GetString("txtTotalAmount.OutputFormat")
        Me.txtTotalAmount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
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
        Me.txtFixedFeeType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtFixedFeeType.Tag = ""
        Me.txtFixedFeeType.Text = "FixedFeeType"
        Me.txtFixedFeeType.Top = 0.0!
        Me.txtFixedFeeType.Width = 0.5!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lnDayTime, Me.lnVDayTime, Me.lnFixedFeeLabels})
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'lnDayTime
        '
        Me.lnDayTime.Height = 0.0!
        Me.lnDayTime.Left = 0.04166667!
        Me.lnDayTime.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lnDayTime.LineWeight = 0.0!
        Me.lnDayTime.Name = "lnDayTime"
        Me.lnDayTime.Tag = ""
        Me.lnDayTime.Top = 4.302083!
        Me.lnDayTime.Width = 2.145833!
        Me.lnDayTime.X1 = 0.04166667!
        Me.lnDayTime.X2 = 2.1875!
        Me.lnDayTime.Y1 = 4.302083!
        Me.lnDayTime.Y2 = 4.302083!
        '
        'lnVDayTime
        '
        Me.lnVDayTime.Height = 0.0!
        Me.lnVDayTime.Left = 2.458333!
        Me.lnVDayTime.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lnVDayTime.LineWeight = 0.0!
        Me.lnVDayTime.Name = "lnVDayTime"
        Me.lnVDayTime.Tag = ""
        Me.lnVDayTime.Top = 4.302083!
        Me.lnVDayTime.Width = 2.135417!
        Me.lnVDayTime.X1 = 2.458333!
        Me.lnVDayTime.X2 = 4.59375!
        Me.lnVDayTime.Y1 = 4.302083!
        Me.lnVDayTime.Y2 = 4.302083!
        '
        'lnFixedFeeLabels
        '
        Me.lnFixedFeeLabels.Height = 0.0!
        Me.lnFixedFeeLabels.Left = 4.84375!
        Me.lnFixedFeeLabels.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lnFixedFeeLabels.LineWeight = 0.0!
        Me.lnFixedFeeLabels.Name = "lnFixedFeeLabels"
        Me.lnFixedFeeLabels.Tag = ""
        Me.lnFixedFeeLabels.Top = 4.302083!
        Me.lnFixedFeeLabels.Width = 3.135417!
        Me.lnFixedFeeLabels.X1 = 4.84375!
        Me.lnFixedFeeLabels.X2 = 7.979167!
        Me.lnFixedFeeLabels.Y1 = 4.302083!
        Me.lnFixedFeeLabels.Y2 = 4.302083!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCreationDate, Me.Label107, Me.Label86, Me.txtCurrentDate, Me.txtEffectiveDate, Me.Label168, Me.Label169, Me.Label238, Me.Line239, Me.Line240, Me.txtFooterAgency1_Location, Me.txtFooterAgency1_Telephone, Me.txtFooterAgency1_Address, Me.txtFooterAgency1_Website, Me.txtFooterAgency2_Location, Me.txtFooterAgency2_Telephone, Me.txtFooterAgency2_Address, Me.txtFooterAgency5_Location, Me.txtFooterAgency5_Telephone, Me.txtFooterAgency5_Address, Me.txtFooterAgency6_Location, Me.txtFooterAgency6_Telephone, Me.txtFooterAgency6_Address})
        Me.PageFooter.Height = 2.103834!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtCreationDate
        '
        Me.txtCreationDate.DataField = "CreationDate"
        Me.txtCreationDate.Height = 0.1666667!
        Me.txtCreationDate.Left = 7.223958!
        Me.txtCreationDate.Name = "txtCreationDate"
        Me.txtCreationDate.OutputFormat = resources.GetString("txtCreationDate.OutputFormat")
        Me.txtCreationDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtCreationDate.Tag = ""
        Me.txtCreationDate.Text = "CreationDate"
        Me.txtCreationDate.Top = 4.842877E-08!
        Me.txtCreationDate.Width = 0.75!
        '
        'Label107
        '
        Me.Label107.Height = 0.25!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 0.01562452!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; text" &
    "-align: left"
        Me.Label107.Tag = ""
        Me.Label107.Text = "TALREVAN AUTHORIZED SIGNATURE"
        Me.Label107.Top = 4.842877E-08!
        Me.Label107.Width = 2.083333!
        '
        'Label86
        '
        Me.Label86.Height = 0.25!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 0.01562452!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; text" &
    "-align: left"
        Me.Label86.Tag = ""
        Me.Label86.Text = "Please keep for your records.  If you have any questions regarding the above actio" &
    "n, please contact the Authorization Specialist."
        Me.Label86.Top = 0.3333334!
        Me.Label86.Width = 7.958333!
        '
        'txtCurrentDate
        '
        Me.txtCurrentDate.DataField = "CurrDate"
        Me.txtCurrentDate.Height = 0.1666667!
        Me.txtCurrentDate.Left = 7.224333!
        Me.txtCurrentDate.Name = "txtCurrentDate"
        Me.txtCurrentDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.txtCurrentDate.Tag = ""
        Me.txtCurrentDate.Text = "=Date()"
        Me.txtCurrentDate.Top = 0.5934165!
        Me.txtCurrentDate.Width = 0.7083333!
        '
        'txtEffectiveDate
        '
        Me.txtEffectiveDate.DataField = "EffectiveDate"
        Me.txtEffectiveDate.Height = 0.1666667!
        Me.txtEffectiveDate.Left = 0.8493331!
        Me.txtEffectiveDate.Name = "txtEffectiveDate"
        Me.txtEffectiveDate.OutputFormat = resources.GetString("txtEffectiveDate.OutputFormat")
        Me.txtEffectiveDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtEffectiveDate.Tag = ""
        Me.txtEffectiveDate.Text = "EffectiveDate"
        Me.txtEffectiveDate.Top = 0.583!
        Me.txtEffectiveDate.Width = 1.083333!
        '
        'Label168
        '
        Me.Label168.Height = 0.1666667!
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 0.01599977!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: bold; text-align: left"
        Me.Label168.Tag = ""
        Me.Label168.Text = "Effective Date:"
        Me.Label168.Top = 0.583!
        Me.Label168.Width = 0.7916667!
        '
        'Label169
        '
        Me.Label169.Height = 0.1666667!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 6.516!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: bold; text-align: left"
        Me.Label169.Tag = ""
        Me.Label169.Text = "Date Printed:"
        Me.Label169.Top = 0.583!
        Me.Label169.Width = 0.7083333!
        '
        'Label238
        '
        Me.Label238.Height = 0.2083333!
        Me.Label238.HyperLink = Nothing
        Me.Label238.Left = 6.682291!
        Me.Label238.Name = "Label238"
        Me.Label238.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; text" &
    "-align: left"
        Me.Label238.Tag = ""
        Me.Label238.Text = "DATE"
        Me.Label238.Top = 4.842877E-08!
        Me.Label238.Width = 0.4583333!
        '
        'Line239
        '
        Me.Line239.Height = 0.0!
        Me.Line239.Left = 2.098958!
        Me.Line239.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line239.LineWeight = 0.0!
        Me.Line239.Name = "Line239"
        Me.Line239.Tag = ""
        Me.Line239.Top = 0.1666666!
        Me.Line239.Width = 4.5!
        Me.Line239.X1 = 2.098958!
        Me.Line239.X2 = 6.598958!
        Me.Line239.Y1 = 0.1666666!
        Me.Line239.Y2 = 0.1666666!
        '
        'Line240
        '
        Me.Line240.Height = 0.0!
        Me.Line240.Left = 7.182292!
        Me.Line240.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line240.LineWeight = 0.0!
        Me.Line240.Name = "Line240"
        Me.Line240.Tag = ""
        Me.Line240.Top = 0.1666666!
        Me.Line240.Width = 0.791666!
        Me.Line240.X1 = 7.182292!
        Me.Line240.X2 = 7.973958!
        Me.Line240.Y1 = 0.1666666!
        Me.Line240.Y2 = 0.1666666!
        '
        'txtFooterAgency1_Location
        '
        Me.txtFooterAgency1_Location.DataField = "FooterAgency1_Location"
        Me.txtFooterAgency1_Location.Height = 0.1666667!
        Me.txtFooterAgency1_Location.Left = 0.9009997!
        Me.txtFooterAgency1_Location.Name = "txtFooterAgency1_Location"
        Me.txtFooterAgency1_Location.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left"
        Me.txtFooterAgency1_Location.Tag = ""
        Me.txtFooterAgency1_Location.Text = "FooterAgency1_Location"
        Me.txtFooterAgency1_Location.Top = 0.833!
        Me.txtFooterAgency1_Location.Width = 3.125!
        '
        'txtFooterAgency1_Telephone
        '
        Me.txtFooterAgency1_Telephone.DataField = "FooterAgency1_Telephone"
        Me.txtFooterAgency1_Telephone.Height = 0.1666667!
        Me.txtFooterAgency1_Telephone.Left = 0.9009997!
        Me.txtFooterAgency1_Telephone.Name = "txtFooterAgency1_Telephone"
        Me.txtFooterAgency1_Telephone.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left"
        Me.txtFooterAgency1_Telephone.Tag = ""
        Me.txtFooterAgency1_Telephone.Text = "FooterAgency1_Telephone"
        Me.txtFooterAgency1_Telephone.Top = 0.9996667!
        Me.txtFooterAgency1_Telephone.Width = 3.125!
        '
        'txtFooterAgency1_Address
        '
        Me.txtFooterAgency1_Address.DataField = "FooterAgency1_Address"
        Me.txtFooterAgency1_Address.Height = 0.1666667!
        Me.txtFooterAgency1_Address.Left = 0.9009997!
        Me.txtFooterAgency1_Address.Name = "txtFooterAgency1_Address"
        Me.txtFooterAgency1_Address.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left"
        Me.txtFooterAgency1_Address.Tag = ""
        Me.txtFooterAgency1_Address.Text = "FooterAgency1_Address"
        Me.txtFooterAgency1_Address.Top = 1.166333!
        Me.txtFooterAgency1_Address.Width = 3.125!
        '
        'txtFooterAgency1_Website
        '
        Me.txtFooterAgency1_Website.DataField = "FooterAgency1_Website"
        Me.txtFooterAgency1_Website.Height = 0.1666667!
        Me.txtFooterAgency1_Website.Left = 0.9009997!
        Me.txtFooterAgency1_Website.Name = "txtFooterAgency1_Website"
        Me.txtFooterAgency1_Website.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left"
        Me.txtFooterAgency1_Website.Tag = ""
        Me.txtFooterAgency1_Website.Text = "FooterAgency1_Website"
        Me.txtFooterAgency1_Website.Top = 1.333!
        Me.txtFooterAgency1_Website.Width = 3.125!
        '
        'txtFooterAgency2_Location
        '
        Me.txtFooterAgency2_Location.DataField = "FooterAgency2_Location"
        Me.txtFooterAgency2_Location.Height = 0.1666667!
        Me.txtFooterAgency2_Location.Left = 0.9009997!
        Me.txtFooterAgency2_Location.Name = "txtFooterAgency2_Location"
        Me.txtFooterAgency2_Location.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left"
        Me.txtFooterAgency2_Location.Tag = ""
        Me.txtFooterAgency2_Location.Text = "FooterAgency2_Location"
        Me.txtFooterAgency2_Location.Top = 1.603833!
        Me.txtFooterAgency2_Location.Width = 3.125!
        '
        'txtFooterAgency2_Telephone
        '
        Me.txtFooterAgency2_Telephone.DataField = "FooterAgency2_Telephone"
        Me.txtFooterAgency2_Telephone.Height = 0.1666667!
        Me.txtFooterAgency2_Telephone.Left = 0.9009997!
        Me.txtFooterAgency2_Telephone.Name = "txtFooterAgency2_Telephone"
        Me.txtFooterAgency2_Telephone.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left"
        Me.txtFooterAgency2_Telephone.Tag = ""
        Me.txtFooterAgency2_Telephone.Text = "=[FooterAgency2_Telephone]"
        Me.txtFooterAgency2_Telephone.Top = 1.7705!
        Me.txtFooterAgency2_Telephone.Width = 3.125!
        '
        'txtFooterAgency2_Address
        '
        Me.txtFooterAgency2_Address.DataField = "FooterAgency2_Address"
        Me.txtFooterAgency2_Address.Height = 0.1666667!
        Me.txtFooterAgency2_Address.Left = 0.9009997!
        Me.txtFooterAgency2_Address.Name = "txtFooterAgency2_Address"
        Me.txtFooterAgency2_Address.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left"
        Me.txtFooterAgency2_Address.Tag = ""
        Me.txtFooterAgency2_Address.Text = "FooterAgency2_Address"
        Me.txtFooterAgency2_Address.Top = 1.937167!
        Me.txtFooterAgency2_Address.Width = 3.125!
        '
        'txtFooterAgency5_Location
        '
        Me.txtFooterAgency5_Location.DataField = "FooterAgency5_Location"
        Me.txtFooterAgency5_Location.Height = 0.1666667!
        Me.txtFooterAgency5_Location.Left = 4.43225!
        Me.txtFooterAgency5_Location.Name = "txtFooterAgency5_Location"
        Me.txtFooterAgency5_Location.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left"
        Me.txtFooterAgency5_Location.Tag = ""
        Me.txtFooterAgency5_Location.Text = "=[FooterAgency5_Location]"
        Me.txtFooterAgency5_Location.Top = 0.8225833!
        Me.txtFooterAgency5_Location.Width = 3.5!
        '
        'txtFooterAgency5_Telephone
        '
        Me.txtFooterAgency5_Telephone.DataField = "FooterAgency5_Telephone"
        Me.txtFooterAgency5_Telephone.Height = 0.1666667!
        Me.txtFooterAgency5_Telephone.Left = 4.43225!
        Me.txtFooterAgency5_Telephone.Name = "txtFooterAgency5_Telephone"
        Me.txtFooterAgency5_Telephone.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left"
        Me.txtFooterAgency5_Telephone.Tag = ""
        Me.txtFooterAgency5_Telephone.Text = "=[FooterAgency5_Telephone]"
        Me.txtFooterAgency5_Telephone.Top = 0.98925!
        Me.txtFooterAgency5_Telephone.Width = 3.5!
        '
        'txtFooterAgency5_Address
        '
        Me.txtFooterAgency5_Address.DataField = "FooterAgency5_Address"
        Me.txtFooterAgency5_Address.Height = 0.1666667!
        Me.txtFooterAgency5_Address.Left = 4.43225!
        Me.txtFooterAgency5_Address.Name = "txtFooterAgency5_Address"
        Me.txtFooterAgency5_Address.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left"
        Me.txtFooterAgency5_Address.Tag = ""
        Me.txtFooterAgency5_Address.Text = "=[FooterAgency5_Address]"
        Me.txtFooterAgency5_Address.Top = 1.155917!
        Me.txtFooterAgency5_Address.Width = 3.5!
        '
        'txtFooterAgency6_Location
        '
        Me.txtFooterAgency6_Location.DataField = "FooterAgency6_Location"
        Me.txtFooterAgency6_Location.Height = 0.1666667!
        Me.txtFooterAgency6_Location.Left = 4.442666!
        Me.txtFooterAgency6_Location.Name = "txtFooterAgency6_Location"
        Me.txtFooterAgency6_Location.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left"
        Me.txtFooterAgency6_Location.Tag = ""
        Me.txtFooterAgency6_Location.Text = "=[FooterAgency6_Location]"
        Me.txtFooterAgency6_Location.Top = 1.603833!
        Me.txtFooterAgency6_Location.Width = 3.5!
        '
        'txtFooterAgency6_Telephone
        '
        Me.txtFooterAgency6_Telephone.DataField = "FooterAgency6_Telephone"
        Me.txtFooterAgency6_Telephone.Height = 0.1666667!
        Me.txtFooterAgency6_Telephone.Left = 4.442666!
        Me.txtFooterAgency6_Telephone.Name = "txtFooterAgency6_Telephone"
        Me.txtFooterAgency6_Telephone.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left"
        Me.txtFooterAgency6_Telephone.Tag = ""
        Me.txtFooterAgency6_Telephone.Text = "=[FooterAgency6_Telephone]"
        Me.txtFooterAgency6_Telephone.Top = 1.7705!
        Me.txtFooterAgency6_Telephone.Width = 3.5!
        '
        'txtFooterAgency6_Address
        '
        Me.txtFooterAgency6_Address.DataField = "FooterAgency6_Address"
        Me.txtFooterAgency6_Address.Height = 0.1666667!
        Me.txtFooterAgency6_Address.Left = 4.442666!
        Me.txtFooterAgency6_Address.Name = "txtFooterAgency6_Address"
        Me.txtFooterAgency6_Address.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left"
        Me.txtFooterAgency6_Address.Tag = ""
        Me.txtFooterAgency6_Address.Text = "=[FooterAgency6_Address]"
        Me.txtFooterAgency6_Address.Top = 1.937167!
        Me.txtFooterAgency6_Address.Width = 3.5!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'NotesFooter
        '
        Me.NotesFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label234, Me.Line235, Me.txtNotes})
        Me.NotesFooter.Height = 0.478!
        Me.NotesFooter.KeepTogether = True
        Me.NotesFooter.Name = "NotesFooter"
        '
        'Label234
        '
        Me.Label234.Height = 0.1666667!
        Me.Label234.HyperLink = Nothing
        Me.Label234.Left = 0.05729144!
        Me.Label234.Name = "Label234"
        Me.Label234.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold; " &
    "text-align: left"
        Me.Label234.Tag = ""
        Me.Label234.Text = "Schedule Notes"
        Me.Label234.Top = 0.005541757!
        Me.Label234.Width = 2.416667!
        '
        'Line235
        '
        Me.Line235.Height = 0.0!
        Me.Line235.Left = 0.01562476!
        Me.Line235.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line235.LineWeight = 2.0!
        Me.Line235.Name = "Line235"
        Me.Line235.Tag = ""
        Me.Line235.Top = 0.2138749!
        Me.Line235.Width = 7.958333!
        Me.Line235.X1 = 0.01562476!
        Me.Line235.X2 = 7.973958!
        Me.Line235.Y1 = 0.2138749!
        Me.Line235.Y2 = 0.2138749!
        '
        'txtNotes
        '
        Me.txtNotes.DataField = "Notes"
        Me.txtNotes.Height = 0.1666667!
        Me.txtNotes.Left = 0.016!
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtNotes.Tag = ""
        Me.txtNotes.Text = "Notes"
        Me.txtNotes.Top = 0.291!
        Me.txtNotes.Width = 7.916667!
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Height = 0.0!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'RMRFooter
        '
        Me.RMRFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Line2, Me.CertificateReport_TALREVAN_RMR})
        Me.RMRFooter.Height = 0.3958333!
        Me.RMRFooter.KeepTogether = True
        Me.RMRFooter.Name = "RMRFooter"
        '
        'Label2
        '
        Me.Label2.Height = 0.167!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.04200006!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold; " &
    "text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Regional Market Rate"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 1.594!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line2.LineWeight = 2.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.167!
        Me.Line2.Width = 7.969!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 7.969!
        Me.Line2.Y1 = 0.167!
        Me.Line2.Y2 = 0.167!
        '
        'CertificateReport_TALREVAN_RMR
        '
        Me.CertificateReport_TALREVAN_RMR.CloseBorder = False
        Me.CertificateReport_TALREVAN_RMR.Height = 0.1666667!
        Me.CertificateReport_TALREVAN_RMR.Left = 0.025!
        Me.CertificateReport_TALREVAN_RMR.Name = "CertificateReport_TALREVAN_RMR"
        Me.CertificateReport_TALREVAN_RMR.Report = Nothing
        Me.CertificateReport_TALREVAN_RMR.ReportName = "CertificateReport_TALREVAN_RMR"
        Me.CertificateReport_TALREVAN_RMR.Top = 0.219!
        Me.CertificateReport_TALREVAN_RMR.Width = 7.938194!
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Height = 0.0!
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'OtherRateFooter
        '
        Me.OtherRateFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderNOAReport_OtherRates, Me.Label225, Me.Line226, Me.Label227, Me.Label228, Me.Label229, Me.Line230, Me.Label231, Me.Label232})
        Me.OtherRateFooter.Height = 0.6249999!
        Me.OtherRateFooter.KeepTogether = True
        Me.OtherRateFooter.Name = "OtherRateFooter"
        '
        'ProviderNOAReport_OtherRates
        '
        Me.ProviderNOAReport_OtherRates.CloseBorder = False
        Me.ProviderNOAReport_OtherRates.Height = 0.1666667!
        Me.ProviderNOAReport_OtherRates.Left = 0.0465278!
        Me.ProviderNOAReport_OtherRates.Name = "ProviderNOAReport_OtherRates"
        Me.ProviderNOAReport_OtherRates.Report = Nothing
        Me.ProviderNOAReport_OtherRates.ReportName = "ProviderNOAReport_OtherRates"
        Me.ProviderNOAReport_OtherRates.Top = 0.4583333!
        Me.ProviderNOAReport_OtherRates.Width = 7.938194!
        '
        'Label225
        '
        Me.Label225.Height = 0.2083333!
        Me.Label225.HyperLink = Nothing
        Me.Label225.Left = 0.0465278!
        Me.Label225.Name = "Label225"
        Me.Label225.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold; " &
    "text-align: left"
        Me.Label225.Tag = ""
        Me.Label225.Text = "Other Rates"
        Me.Label225.Top = -7.450581E-09!
        Me.Label225.Width = 2.416667!
        '
        'Line226
        '
        Me.Line226.Height = 0.0!
        Me.Line226.Left = 0.004861116!
        Me.Line226.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line226.LineWeight = 2.0!
        Me.Line226.Name = "Line226"
        Me.Line226.Tag = ""
        Me.Line226.Top = 0.2083333!
        Me.Line226.Width = 7.958334!
        Me.Line226.X1 = 0.004861116!
        Me.Line226.X2 = 7.963195!
        Me.Line226.Y1 = 0.2083333!
        Me.Line226.Y2 = 0.2083333!
        '
        'Label227
        '
        Me.Label227.Height = 0.15625!
        Me.Label227.HyperLink = Nothing
        Me.Label227.Left = 1.046528!
        Me.Label227.Name = "Label227"
        Me.Label227.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label227.Tag = ""
        Me.Label227.Text = "FT/PT"
        Me.Label227.Top = 0.25!
        Me.Label227.Width = 0.6666667!
        '
        'Label228
        '
        Me.Label228.Height = 0.15625!
        Me.Label228.HyperLink = Nothing
        Me.Label228.Left = 2.046528!
        Me.Label228.Name = "Label228"
        Me.Label228.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label228.Tag = ""
        Me.Label228.Text = "Reg/Vac"
        Me.Label228.Top = 0.25!
        Me.Label228.Width = 0.625!
        '
        'Label229
        '
        Me.Label229.Height = 0.15625!
        Me.Label229.HyperLink = Nothing
        Me.Label229.Left = 0.0465278!
        Me.Label229.Name = "Label229"
        Me.Label229.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label229.Tag = ""
        Me.Label229.Text = "Rate Type"
        Me.Label229.Top = 0.25!
        Me.Label229.Width = 0.75!
        '
        'Line230
        '
        Me.Line230.Height = 0.0!
        Me.Line230.Left = 0.01527778!
        Me.Line230.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line230.LineWeight = 0.0!
        Me.Line230.Name = "Line230"
        Me.Line230.Tag = ""
        Me.Line230.Top = 0.4166667!
        Me.Line230.Width = 7.958333!
        Me.Line230.X1 = 0.01527778!
        Me.Line230.X2 = 7.973611!
        Me.Line230.Y1 = 0.4166667!
        Me.Line230.Y2 = 0.4166667!
        '
        'Label231
        '
        Me.Label231.Height = 0.15625!
        Me.Label231.HyperLink = Nothing
        Me.Label231.Left = 3.046528!
        Me.Label231.Name = "Label231"
        Me.Label231.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label231.Tag = ""
        Me.Label231.Text = "Description"
        Me.Label231.Top = 0.25!
        Me.Label231.Width = 1.25!
        '
        'Label232
        '
        Me.Label232.Height = 0.15625!
        Me.Label232.HyperLink = Nothing
        Me.Label232.Left = 7.296528!
        Me.Label232.Name = "Label232"
        Me.Label232.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set" &
    ": 1"
        Me.Label232.Tag = ""
        Me.Label232.Text = "Rate"
        Me.Label232.Top = 0.25!
        Me.Label232.Width = 0.6666667!
        '
        'GroupHeader4
        '
        Me.GroupHeader4.Height = 0.01041667!
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'TotalHoursFooter
        '
        Me.TotalHoursFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblFixedFeeTotal, Me.Label5, Me.Label6, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.Line1, Me.Line3, Me.lnFixedFee_3})
        Me.TotalHoursFooter.Height = 0.1666667!
        Me.TotalHoursFooter.KeepTogether = True
        Me.TotalHoursFooter.Name = "TotalHoursFooter"
        '
        'lblFixedFeeTotal
        '
        Me.lblFixedFeeTotal.DataField = ""
        Me.lblFixedFeeTotal.Height = 0.1666667!
        Me.lblFixedFeeTotal.HyperLink = Nothing
        Me.lblFixedFeeTotal.Left = 4.885!
        Me.lblFixedFeeTotal.Name = "lblFixedFeeTotal"
        Me.lblFixedFeeTotal.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
        Me.lblFixedFeeTotal.Tag = ""
        Me.lblFixedFeeTotal.Text = "Fee Total:"
        Me.lblFixedFeeTotal.Top = 0.0!
        Me.lblFixedFeeTotal.Width = 2.448!
        '
        'Label5
        '
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.458!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: bold; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Total Hours:"
        Me.Label5.Top = 0.0!
        Me.Label5.Width = 0.8329999!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.04200006!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: bold; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Total Hours:"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 0.791!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "RegWeeklyHours"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 0.8330002!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "RegularWeeklyHours"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 1.334!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "VacWeeklyHours"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 3.327791!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "VacationWeeklyHours"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 1.334!
        '
        'TextBox3
        '
        Me.TextBox3.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox3.DataField = "FeeTotal"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 7.375!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "FeeTotal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 0.5833333!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.0!
        Me.Line1.Width = 2.188!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 2.188!
        Me.Line1.Y1 = 0.0!
        Me.Line1.Y2 = 0.0!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 2.466!
        Me.Line3.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line3.LineWeight = 2.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.0!
        Me.Line3.Width = 2.198001!
        Me.Line3.X1 = 2.466!
        Me.Line3.X2 = 4.664001!
        Me.Line3.Y1 = 0.0!
        Me.Line3.Y2 = 0.0!
        '
        'lnFixedFee_3
        '
        Me.lnFixedFee_3.Height = 0.0!
        Me.lnFixedFee_3.Left = 4.792!
        Me.lnFixedFee_3.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lnFixedFee_3.LineWeight = 2.0!
        Me.lnFixedFee_3.Name = "lnFixedFee_3"
        Me.lnFixedFee_3.Tag = ""
        Me.lnFixedFee_3.Top = 0.0!
        Me.lnFixedFee_3.Width = 3.177!
        Me.lnFixedFee_3.X1 = 4.792!
        Me.lnFixedFee_3.X2 = 7.969!
        Me.lnFixedFee_3.Y1 = 0.0!
        Me.lnFixedFee_3.Y2 = 0.0!
        '
        'GroupHeader5
        '
        Me.GroupHeader5.Height = 0.0!
        Me.GroupHeader5.Name = "GroupHeader5"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.1666667!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.PrintAtBottom = True
        '
        'NOAPageHeader
        '
        Me.NOAPageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label3, Me.Line5, Me.TextBox4, Me.Label7, Me.TextBox5, Me.Label9, Me.TextBox6, Me.Label10, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.Label11, Me.TextBox11, Me.Label12, Me.TextBox12, Me.Label13, Me.TextBox13, Me.Label14, Me.Label15, Me.Label16, Me.TextBox14, Me.Label17, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.Label18, Me.TextBox18, Me.Label19, Me.TextBox19, Me.Label20, Me.TextBox20, Me.Label21, Me.Line6, Me.Line7, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.Label27, Me.lblFixedFees, Me.lnFixedFee, Me.lblFixedFeeDescription, Me.lblFixedFeeDate, Me.lblFixedFeeType, Me.lblFixedFeeAmount, Me.Label33, Me.Label34, Me.Label35, Me.Label36, Me.Label37, Me.txtNoFixedFees_Header, Me.TextBox22, Me.Label38, Me.TextBox23, Me.Label39, Me.TextBox24, Me.Line9, Me.Line10, Me.lnFixedFee_2, Me.LogoImage})
        Me.NOAPageHeader.Height = 4.302!
        Me.NOAPageHeader.Name = "NOAPageHeader"
        Me.NOAPageHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
        '
        'Label3
        '
        Me.Label3.Height = 0.3541667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.005208254!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: White; color: Navy; font-family: Times New Roman; font-size: 20p" &
    "t; font-style: italic; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Certificate"
        Me.Label3.Top = 1.65625!
        Me.Label3.Width = 3.25!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.005208254!
        Me.Line5.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Line5.LineWeight = 2.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 1.291667!
        Me.Line5.Width = 7.979167!
        Me.Line5.X1 = 0.005208254!
        Me.Line5.X2 = 7.984375!
        Me.Line5.Y1 = 1.291667!
        Me.Line5.Y2 = 1.291667!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "ChildName"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 5.505208!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-weight: bold; text-align: left; white-space: nowrap; ddo-wrap-m" &
    "ode: nowrap"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "ChildName"
        Me.TextBox4.Top = 2.291667!
        Me.TextBox4.Width = 2.458333!
        '
        'Label7
        '
        Me.Label7.Height = 0.1666667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 4.588542!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold; " &
    "text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Child:"
        Me.Label7.Top = 2.291667!
        Me.Label7.Width = 0.875!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "StartDate"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 5.505208!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "color: Black; font-weight: normal; text-align: left"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "StartDate"
        Me.TextBox5.Top = 3.041667!
        Me.TextBox5.Width = 0.9166667!
        '
        'Label9
        '
        Me.Label9.Height = 0.1770833!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 4.588542!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold; " &
    "text-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Starting on:"
        Me.Label9.Top = 3.041667!
        Me.Label9.Width = 0.875!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "ScheduleID"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 7.375!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "ScheduleID"
        Me.TextBox6.Top = 1.375!
        Me.TextBox6.Width = 0.588541!
        '
        'Label10
        '
        Me.Label10.Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 6.916!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Sch ID:"
        Me.Label10.Top = 1.375!
        Me.Label10.Width = 0.4166667!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "ProviderName"
        Me.TextBox7.Height = 0.15625!
        Me.TextBox7.Left = 0.08820825!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: " &
    "nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "ProviderName"
        Me.TextBox7.Top = 2.208333!
        Me.TextBox7.Width = 2.833333!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "ProviderAddress"
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 0.08820825!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: " &
    "nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = Nothing
        Me.TextBox8.Top = 2.416667!
        Me.TextBox8.Width = 2.833333!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "ProviderCityStateZip"
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = 0.08820825!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: " &
    "nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "=FixCityStateZip([ProviderCity],[ProviderState],[ProviderZipCode])"
        Me.TextBox9.Top = 2.625!
        Me.TextBox9.Width = 2.833333!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "FamilyName"
        Me.TextBox10.Height = 0.1666667!
        Me.TextBox10.Left = 5.505208!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "color: Black; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap" &
    "-mode: nowrap"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "FamilyName"
        Me.TextBox10.Top = 2.541667!
        Me.TextBox10.Width = 2.458333!
        '
        'Label11
        '
        Me.Label11.Height = 0.1666667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 4.588542!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold; " &
    "text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Parent A:"
        Me.Label11.Top = 2.541667!
        Me.Label11.Width = 0.875!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "ProviderID"
        Me.TextBox11.Height = 0.1666667!
        Me.TextBox11.Left = 6.499333!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "ProviderID"
        Me.TextBox11.Top = 1.375!
        Me.TextBox11.Width = 0.375!
        '
        'Label12
        '
        Me.Label12.Height = 0.1666667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 6.082666!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Pro ID:"
        Me.Label12.Top = 1.375!
        Me.Label12.Width = 0.4166667!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "FamilyID"
        Me.TextBox12.Height = 0.1666667!
        Me.TextBox12.Left = 5.416!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "FamilyID"
        Me.TextBox12.Top = 1.375!
        Me.TextBox12.Width = 0.625!
        '
        'Label13
        '
        Me.Label13.Height = 0.1666667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 4.957666!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Fam ID:"
        Me.Label13.Top = 1.375!
        Me.Label13.Width = 0.4166667!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "ChildID"
        Me.TextBox13.Height = 0.1666667!
        Me.TextBox13.Left = 4.291!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "ChildID"
        Me.TextBox13.Top = 1.375!
        Me.TextBox13.Width = 0.625!
        '
        'Label14
        '
        Me.Label14.Height = 0.1666667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 3.832666!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Chi ID:"
        Me.Label14.Top = 1.375!
        Me.Label14.Width = 0.4166667!
        '
        'Label15
        '
        Me.Label15.Height = 0.2083333!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 4.588542!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
        Me.Label15.Tag = ""
        Me.Label15.Text = "Care has been approved for:"
        Me.Label15.Top = 2.041667!
        Me.Label15.Width = 1.958333!
        '
        'Label16
        '
        Me.Label16.Height = 0.3645833!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.08854159!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label16.Tag = ""
        Me.Label16.Text = "By accepting this notice, the provider certifies that the rate agreed upon does no" &
    "t exceed the rate you would charge a non-subsidized family for the same care sch" &
    "edule."
        Me.Label16.Top = 3.302083!
        Me.Label16.Width = 7.875!
        '
        'TextBox14
        '
        Me.TextBox14.DataField = "ProviderType"
        Me.TextBox14.Height = 0.1666667!
        Me.TextBox14.Left = 5.505208!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: " &
    "nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "ProviderType"
        Me.TextBox14.Top = 1.625!
        Me.TextBox14.Width = 2.458333!
        '
        'Label17
        '
        Me.Label17.Height = 0.15625!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 4.588542!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Provider Type:"
        Me.Label17.Top = 1.625!
        Me.Label17.Width = 0.875!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "RegRateType"
        Me.TextBox15.Height = 0.1666667!
        Me.TextBox15.Left = 1.713542!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "RegRateType"
        Me.TextBox15.Top = 3.71875!
        Me.TextBox15.Width = 0.7656674!
        '
        'TextBox16
        '
        Me.TextBox16.DataField = "VacRateType"
        Me.TextBox16.Height = 0.1666667!
        Me.TextBox16.Left = 4.171875!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "VacRateType"
        Me.TextBox16.Top = 3.71875!
        Me.TextBox16.Width = 0.8233333!
        '
        'TextBox17
        '
        Me.TextBox17.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox17.DataField = "RegFullTimeRate"
        Me.TextBox17.Height = 0.1666667!
        Me.TextBox17.Left = 0.3802083!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.OutputFormat = resources.GetString("TextBox17.OutputFormat")
        Me.TextBox17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "RegFullTimeRate"
        Me.TextBox17.Top = 3.927083!
        Me.TextBox17.Width = 0.5416667!
        '
        'Label18
        '
        Me.Label18.Height = 0.1666667!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.04687493!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: bold; text-align: left"
        Me.Label18.Tag = ""
        Me.Label18.Text = "FT:"
        Me.Label18.Top = 3.927083!
        Me.Label18.Width = 0.2916667!
        '
        'TextBox18
        '
        Me.TextBox18.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox18.DataField = "RegPartTimeRate"
        Me.TextBox18.Height = 0.1666667!
        Me.TextBox18.Left = 1.546875!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.OutputFormat = resources.GetString("TextBox18.OutputFormat")
        Me.TextBox18.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = "RegPartTimeRate"
        Me.TextBox18.Top = 3.927083!
        Me.TextBox18.Width = 0.5416667!
        '
        'Label19
        '
        Me.Label19.Height = 0.1666667!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 1.255208!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: bold; text-align: left"
        Me.Label19.Tag = ""
        Me.Label19.Text = "PT:"
        Me.Label19.Top = 3.927083!
        Me.Label19.Width = 0.25!
        '
        'TextBox19
        '
        Me.TextBox19.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox19.DataField = "VacFullTimeRate"
        Me.TextBox19.Height = 0.1666667!
        Me.TextBox19.Left = 2.755208!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
        Me.TextBox19.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = "VacFullTimeRate"
        Me.TextBox19.Top = 3.927083!
        Me.TextBox19.Width = 0.5409721!
        '
        'Label20
        '
        Me.Label20.Height = 0.1666667!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 2.463542!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: bold; text-align: left"
        Me.Label20.Tag = ""
        Me.Label20.Text = "FT:"
        Me.Label20.Top = 3.927083!
        Me.Label20.Width = 0.2916667!
        '
        'TextBox20
        '
        Me.TextBox20.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox20.DataField = "VacPartTimeRate"
        Me.TextBox20.Height = 0.1666667!
        Me.TextBox20.Left = 3.963542!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.OutputFormat = resources.GetString("TextBox20.OutputFormat")
        Me.TextBox20.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox20.Tag = ""
        Me.TextBox20.Text = "VacPartTimeRate"
        Me.TextBox20.Top = 3.927083!
        Me.TextBox20.Width = 0.5409721!
        '
        'Label21
        '
        Me.Label21.Height = 0.1666667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 3.671875!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: bold; text-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = "PT:"
        Me.Label21.Top = 3.927083!
        Me.Label21.Width = 0.25!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 0.005208254!
        Me.Line6.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line6.LineWeight = 2.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 4.09375!
        Me.Line6.Width = 2.1875!
        Me.Line6.X1 = 0.005208254!
        Me.Line6.X2 = 2.192708!
        Me.Line6.Y1 = 4.09375!
        Me.Line6.Y2 = 4.09375!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 2.411458!
        Me.Line7.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line7.LineWeight = 2.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 4.09375!
        Me.Line7.Width = 2.197917!
        Me.Line7.X1 = 2.411458!
        Me.Line7.X2 = 4.609375!
        Me.Line7.Y1 = 4.09375!
        Me.Line7.Y2 = 4.09375!
        '
        'Label22
        '
        Me.Label22.Height = 0.15625!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.8802083!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Start Time"
        Me.Label22.Top = 4.135417!
        Me.Label22.Width = 0.6354167!
        '
        'Label23
        '
        Me.Label23.Height = 0.15625!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 1.505208!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Stop Time"
        Me.Label23.Top = 4.135417!
        Me.Label23.Width = 0.6666667!
        '
        'Label24
        '
        Me.Label24.Height = 0.15625!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.04687493!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = "Day of Week"
        Me.Label24.Top = 4.135417!
        Me.Label24.Width = 0.7916667!
        '
        'Label25
        '
        Me.Label25.Height = 0.15625!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 3.296875!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Start Time"
        Me.Label25.Top = 4.135417!
        Me.Label25.Width = 0.6354167!
        '
        'Label26
        '
        Me.Label26.Height = 0.15625!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 3.921875!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Stop Time"
        Me.Label26.Top = 4.135417!
        Me.Label26.Width = 0.6666667!
        '
        'Label27
        '
        Me.Label27.Height = 0.15625!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 2.463542!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Day of Week"
        Me.Label27.Top = 4.135417!
        Me.Label27.Width = 0.7916667!
        '
        'lblFixedFees
        '
        Me.lblFixedFees.DataField = ""
        Me.lblFixedFees.Height = 0.2083333!
        Me.lblFixedFees.HyperLink = Nothing
        Me.lblFixedFees.Left = 4.838542!
        Me.lblFixedFees.Name = "lblFixedFees"
        Me.lblFixedFees.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold; " &
    "text-align: left"
        Me.lblFixedFees.Tag = ""
        Me.lblFixedFees.Text = "Fixed Fees"
        Me.lblFixedFees.Top = 3.885417!
        Me.lblFixedFees.Width = 2.416667!
        '
        'lnFixedFee
        '
        Me.lnFixedFee.Height = 0.0!
        Me.lnFixedFee.Left = 4.796875!
        Me.lnFixedFee.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lnFixedFee.LineWeight = 2.0!
        Me.lnFixedFee.Name = "lnFixedFee"
        Me.lnFixedFee.Tag = ""
        Me.lnFixedFee.Top = 4.09375!
        Me.lnFixedFee.Width = 3.177083!
        Me.lnFixedFee.X1 = 4.796875!
        Me.lnFixedFee.X2 = 7.973958!
        Me.lnFixedFee.Y1 = 4.09375!
        Me.lnFixedFee.Y2 = 4.09375!
        '
        'lblFixedFeeDescription
        '
        Me.lblFixedFeeDescription.DataField = ""
        Me.lblFixedFeeDescription.Height = 0.15625!
        Me.lblFixedFeeDescription.HyperLink = Nothing
        Me.lblFixedFeeDescription.Left = 5.421875!
        Me.lblFixedFeeDescription.Name = "lblFixedFeeDescription"
        Me.lblFixedFeeDescription.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblFixedFeeDescription.Tag = ""
        Me.lblFixedFeeDescription.Text = "Fee Description"
        Me.lblFixedFeeDescription.Top = 4.135417!
        Me.lblFixedFeeDescription.Width = 1.25!
        '
        'lblFixedFeeDate
        '
        Me.lblFixedFeeDate.DataField = ""
        Me.lblFixedFeeDate.Height = 0.15625!
        Me.lblFixedFeeDate.HyperLink = Nothing
        Me.lblFixedFeeDate.Left = 6.713542!
        Me.lblFixedFeeDate.Name = "lblFixedFeeDate"
        Me.lblFixedFeeDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblFixedFeeDate.Tag = ""
        Me.lblFixedFeeDate.Text = "Date"
        Me.lblFixedFeeDate.Top = 4.135417!
        Me.lblFixedFeeDate.Width = 0.625!
        '
        'lblFixedFeeType
        '
        Me.lblFixedFeeType.DataField = ""
        Me.lblFixedFeeType.Height = 0.15625!
        Me.lblFixedFeeType.HyperLink = Nothing
        Me.lblFixedFeeType.Left = 4.890625!
        Me.lblFixedFeeType.Name = "lblFixedFeeType"
        Me.lblFixedFeeType.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblFixedFeeType.Tag = ""
        Me.lblFixedFeeType.Text = "Type"
        Me.lblFixedFeeType.Top = 4.135417!
        Me.lblFixedFeeType.Width = 0.4895833!
        '
        'lblFixedFeeAmount
        '
        Me.lblFixedFeeAmount.DataField = ""
        Me.lblFixedFeeAmount.Height = 0.15625!
        Me.lblFixedFeeAmount.HyperLink = Nothing
        Me.lblFixedFeeAmount.Left = 7.296875!
        Me.lblFixedFeeAmount.Name = "lblFixedFeeAmount"
        Me.lblFixedFeeAmount.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.lblFixedFeeAmount.Tag = ""
        Me.lblFixedFeeAmount.Text = "Amount"
        Me.lblFixedFeeAmount.Top = 4.135417!
        Me.lblFixedFeeAmount.Width = 0.6666667!
        '
        'Label33
        '
        Me.Label33.Height = 0.1875!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.04687493!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold; " &
    "text-align: left"
        Me.Label33.Tag = ""
        Me.Label33.Text = "Regular Schedule"
        Me.Label33.Top = 3.697917!
        Me.Label33.Width = 1.208333!
        '
        'Label34
        '
        Me.Label34.Height = 0.1875!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 1.130208!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold; " &
    "text-align: left"
        Me.Label34.Tag = ""
        Me.Label34.Text = "Rates @"
        Me.Label34.Top = 3.697917!
        Me.Label34.Width = 0.5729167!
        '
        'Label35
        '
        Me.Label35.Height = 0.1875!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 2.463542!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold; " &
    "text-align: left"
        Me.Label35.Tag = ""
        Me.Label35.Text = "Vacation Schedule"
        Me.Label35.Top = 3.697917!
        Me.Label35.Width = 1.302083!
        '
        'Label36
        '
        Me.Label36.Height = 0.1875!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 3.588542!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold; " &
    "text-align: left"
        Me.Label36.Tag = ""
        Me.Label36.Text = "Rates @"
        Me.Label36.Top = 3.697917!
        Me.Label36.Width = 0.5729167!
        '
        'Label37
        '
        Me.Label37.Height = 0.3541667!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.005208254!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "background-color: White; color: Navy; font-family: Times New Roman; font-size: 20p" &
    "t; font-style: italic; font-weight: bold; text-align: left"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Child Care"
        Me.Label37.Top = 1.333333!
        Me.Label37.Width = 3.25!
        '
        'txtNoFixedFees_Header
        '
        Me.txtNoFixedFees_Header.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoFixedFees_Header.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoFixedFees_Header.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoFixedFees_Header.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoFixedFees_Header.DataField = "NoFixedFees"
        Me.txtNoFixedFees_Header.DistinctField = ""
        Me.txtNoFixedFees_Header.Height = 0.1666667!
        Me.txtNoFixedFees_Header.Left = 3.130208!
        Me.txtNoFixedFees_Header.Name = "txtNoFixedFees_Header"
        Me.txtNoFixedFees_Header.Style = "background-color: #80FFFF; color: Black; font-size: 8pt; font-weight: bold; text" &
    "-align: left"
        Me.txtNoFixedFees_Header.SummaryGroup = ""
        Me.txtNoFixedFees_Header.Tag = ""
        Me.txtNoFixedFees_Header.Text = "NoFixedFees"
        Me.txtNoFixedFees_Header.Top = 2.291667!
        Me.txtNoFixedFees_Header.Visible = False
        Me.txtNoFixedFees_Header.Width = 1.0!
        '
        'TextBox22
        '
        Me.TextBox22.DataField = "ContractingTech"
        Me.TextBox22.Height = 0.1875!
        Me.TextBox22.Left = 6.630208!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "color: Black; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap" &
    "-mode: nowrap"
        Me.TextBox22.Tag = ""
        Me.TextBox22.Text = "ContractingTech"
        Me.TextBox22.Top = 1.8125!
        Me.TextBox22.Width = 1.333333!
        '
        'Label38
        '
        Me.Label38.Height = 0.1770833!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 4.588542!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label38.Tag = ""
        Me.Label38.Text = "Authorization Specialist:"
        Me.Label38.Top = 1.822917!
        Me.Label38.Width = 2.0!
        '
        'TextBox23
        '
        Me.TextBox23.DataField = "SecondaryFamilyName"
        Me.TextBox23.Height = 0.1666667!
        Me.TextBox23.Left = 5.505208!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "color: Black; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap" &
    "-mode: nowrap"
        Me.TextBox23.Tag = ""
        Me.TextBox23.Text = "SecondaryFamilyName"
        Me.TextBox23.Top = 2.791667!
        Me.TextBox23.Width = 2.458333!
        '
        'Label39
        '
        Me.Label39.Height = 0.1666667!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 4.588542!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold; " &
    "text-align: left"
        Me.Label39.Tag = ""
        Me.Label39.Text = "Parent B:"
        Me.Label39.Top = 2.791667!
        Me.Label39.Width = 0.875!
        '
        'TextBox24
        '
        Me.TextBox24.DataField = "LogoFile"
        Me.TextBox24.Height = 0.2083333!
        Me.TextBox24.Left = 5.046875!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "background-color: Navy; color: Yellow; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.TextBox24.Tag = ""
        Me.TextBox24.Text = "LogoFile"
        Me.TextBox24.Top = 0.25!
        Me.TextBox24.Visible = False
        Me.TextBox24.Width = 0.7083333!
        '
        'Line9
        '
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 0.026!
        Me.Line9.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line9.LineWeight = 0.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 4.291!
        Me.Line9.Width = 2.145833!
        Me.Line9.X1 = 0.026!
        Me.Line9.X2 = 2.171833!
        Me.Line9.Y1 = 4.291!
        Me.Line9.Y2 = 4.291!
        '
        'Line10
        '
        Me.Line10.Height = 0.0!
        Me.Line10.Left = 2.442667!
        Me.Line10.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line10.LineWeight = 0.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 4.291!
        Me.Line10.Width = 2.135417!
        Me.Line10.X1 = 2.442667!
        Me.Line10.X2 = 4.578084!
        Me.Line10.Y1 = 4.291!
        Me.Line10.Y2 = 4.291!
        '
        'lnFixedFee_2
        '
        Me.lnFixedFee_2.Height = 0.0!
        Me.lnFixedFee_2.Left = 4.828084!
        Me.lnFixedFee_2.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lnFixedFee_2.LineWeight = 0.0!
        Me.lnFixedFee_2.Name = "lnFixedFee_2"
        Me.lnFixedFee_2.Tag = ""
        Me.lnFixedFee_2.Top = 4.291!
        Me.lnFixedFee_2.Width = 3.135416!
        Me.lnFixedFee_2.X1 = 4.828084!
        Me.lnFixedFee_2.X2 = 7.9635!
        Me.lnFixedFee_2.Y1 = 4.291!
        Me.lnFixedFee_2.Y2 = 4.291!
        '
        'LogoImage
        '
        Me.LogoImage.Height = 1.25!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0.05699992!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.Top = 0.0!
        Me.LogoImage.Width = 2.943!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'CertificateReport_TALREVAN
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\fileserver.example\Users\reportuser\TimeShtBat" &
    "ch.mdb"
        OleDBDataSource1.SQL = "Select * From [qrptCertificate_ELRATIA_All]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.974417!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.NOAPageHeader)
        Me.Sections.Add(Me.GroupHeader5)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.GroupHeader4)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.TotalHoursFooter)
        Me.Sections.Add(Me.OtherRateFooter)
        Me.Sections.Add(Me.RMRFooter)
        Me.Sections.Add(Me.NotesFooter)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" &
            "e: 10pt; color: Black; text-align: left; vertical-align: top; ddo-char-set: 1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 16pt; font-style: normal; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-style: italic; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 13pt; font-style: normal; font-weight: bold", "Heading3", "Normal"))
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
        CType(Me.txtCreationDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurrentDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label238, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency1_Location, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency1_Telephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency1_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency1_Website, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency2_Location, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency2_Telephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency2_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency5_Location, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency5_Telephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency5_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency6_Location, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency6_Telephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency6_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label234, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label225, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label228, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label229, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label232, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFixedFeeTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFixedFees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFixedFeeDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFixedFeeDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFixedFeeType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFixedFeeAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoFixedFees_Header, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class

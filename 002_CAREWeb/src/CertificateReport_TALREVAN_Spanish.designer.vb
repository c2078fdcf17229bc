Partial Class CertificateReport_TALREVAN_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
      Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CertificateReport_TALREVAN_Spanish))
      Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
      Me.txtFeeAmount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtFeeDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtFeeDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtFixedFeeType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtVacationStopTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtVacationStartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtRegularStopTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtRegularStartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtRegularWeekDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtVacationWeekDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
      Me.lnDayTime = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.lnVDayTime = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.lnFixedFeeLabels = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
      Me.txtCreationDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
      Me.txtFooterAgency5_Location = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtFooterAgency5_Telephone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtFooterAgency5_Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtFooterAgency6_Location = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtFooterAgency6_Telephone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtFooterAgency6_Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Label107 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
      Me.NotesFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
      Me.txtNotes = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Label234 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Line235 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
      Me.RMRFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
      Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.CertificateReport_TALREVAN_RMR_Spanish = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
      Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
      Me.OtherRatesFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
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
      Me.txtNoFixedFees_Footer = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtRegWeeklyHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Label172 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.txtVacWeeklyHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Label174 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.txtFeeTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.lblFixedFeeTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.lnFixedFee_3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.GroupHeader5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
      Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.lblFixedFeeType = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.lblFixedFeeDescription = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.lblFixedFeeDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.lblFixedFeeAmount = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.lblFixedFees = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.lnFixedFee = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.txtNoFixedFees_Header = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.lnFixedFee_2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
      Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
      CType(Me.txtFeeAmount, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtFeeDate, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtFeeDescription, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtFixedFeeType, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtVacationStopTime, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtVacationStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtRegularStopTime, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtRegularStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtRegularWeekDay, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtVacationWeekDay, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtCreationDate, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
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
      CType(Me.txtFooterAgency5_Location, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtFooterAgency5_Telephone, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtFooterAgency5_Address, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtFooterAgency6_Location, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtFooterAgency6_Telephone, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtFooterAgency6_Address, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtNotes, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label234, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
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
      CType(Me.lblFixedFeeTotal, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.lblFixedFeeType, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.lblFixedFeeDescription, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.lblFixedFeeDate, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.lblFixedFeeAmount, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.lblFixedFees, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtNoFixedFees_Header, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
      '
      'Detail
      '
      Me.Detail.CanShrink = True
      Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFeeAmount, Me.txtFeeDate, Me.txtFeeDescription, Me.txtFixedFeeType, Me.txtVacationStopTime, Me.txtVacationStartTime, Me.txtRegularStopTime, Me.txtRegularStartTime, Me.txtRegularWeekDay, Me.txtVacationWeekDay})
      Me.Detail.Height = 0.1666669!
      Me.Detail.KeepTogether = True
      Me.Detail.Name = "Detail"
      '
      'txtFeeAmount
      '
      Me.txtFeeAmount.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
      Me.txtFeeAmount.DataField = "FeeAmount"
      Me.txtFeeAmount.Height = 0.1666667!
      Me.txtFeeAmount.Left = 7.396333!
      Me.txtFeeAmount.Name = "txtFeeAmount"
      Me.txtFeeAmount.OutputFormat = resources.GetString("txtFeeAmount.OutputFormat")
      Me.txtFeeAmount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
      Me.txtFeeAmount.Tag = ""
      Me.txtFeeAmount.Text = "FeeAmount"
      Me.txtFeeAmount.Top = 2.384186E-07!
      Me.txtFeeAmount.Width = 0.5833333!
      '
      'txtFeeDate
      '
      Me.txtFeeDate.DataField = "FeeDate"
      Me.txtFeeDate.Height = 0.1666667!
      Me.txtFeeDate.Left = 6.729666!
      Me.txtFeeDate.Name = "txtFeeDate"
      Me.txtFeeDate.OutputFormat = resources.GetString("txtFeeDate.OutputFormat")
      Me.txtFeeDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
      Me.txtFeeDate.Tag = ""
      Me.txtFeeDate.Text = "FeeDate"
      Me.txtFeeDate.Top = 2.384186E-07!
      Me.txtFeeDate.Width = 0.625!
      '
      'txtFeeDescription
      '
      Me.txtFeeDescription.DataField = "FeeDescription"
      Me.txtFeeDescription.Height = 0.1666667!
      Me.txtFeeDescription.Left = 5.438!
      Me.txtFeeDescription.Name = "txtFeeDescription"
      Me.txtFeeDescription.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
      Me.txtFeeDescription.Tag = ""
      Me.txtFeeDescription.Text = "FeeDescription"
      Me.txtFeeDescription.Top = 2.384186E-07!
      Me.txtFeeDescription.Width = 1.25!
      '
      'txtFixedFeeType
      '
      Me.txtFixedFeeType.DataField = "FixedFeeType"
      Me.txtFixedFeeType.Height = 0.1666667!
      Me.txtFixedFeeType.Left = 4.896333!
      Me.txtFixedFeeType.Name = "txtFixedFeeType"
      Me.txtFixedFeeType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
      Me.txtFixedFeeType.Tag = ""
      Me.txtFixedFeeType.Text = "FixedFeeType"
      Me.txtFixedFeeType.Top = 2.384186E-07!
      Me.txtFixedFeeType.Width = 0.5!
      '
      'txtVacationStopTime
      '
      Me.txtVacationStopTime.DataField = "VacationStopTime"
      Me.txtVacationStopTime.Height = 0.1666667!
      Me.txtVacationStopTime.Left = 3.979666!
      Me.txtVacationStopTime.Name = "txtVacationStopTime"
      Me.txtVacationStopTime.OutputFormat = resources.GetString("txtVacationStopTime.OutputFormat")
      Me.txtVacationStopTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
      Me.txtVacationStopTime.Tag = ""
      Me.txtVacationStopTime.Text = "VacationStopTime"
      Me.txtVacationStopTime.Top = 2.384186E-07!
      Me.txtVacationStopTime.Width = 0.625!
      '
      'txtVacationStartTime
      '
      Me.txtVacationStartTime.DataField = "VacationStartTime"
      Me.txtVacationStartTime.Height = 0.1666667!
      Me.txtVacationStartTime.Left = 3.313!
      Me.txtVacationStartTime.Name = "txtVacationStartTime"
      Me.txtVacationStartTime.OutputFormat = resources.GetString("txtVacationStartTime.OutputFormat")
      Me.txtVacationStartTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
      Me.txtVacationStartTime.Tag = ""
      Me.txtVacationStartTime.Text = "VacationStartTime"
      Me.txtVacationStartTime.Top = 2.384186E-07!
      Me.txtVacationStartTime.Width = 0.625!
      '
      'txtRegularStopTime
      '
      Me.txtRegularStopTime.DataField = "RegularStopTime"
      Me.txtRegularStopTime.Height = 0.1666667!
      Me.txtRegularStopTime.Left = 1.563!
      Me.txtRegularStopTime.Name = "txtRegularStopTime"
      Me.txtRegularStopTime.OutputFormat = resources.GetString("txtRegularStopTime.OutputFormat")
      Me.txtRegularStopTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
      Me.txtRegularStopTime.Tag = ""
      Me.txtRegularStopTime.Text = "RegularStopTime"
      Me.txtRegularStopTime.Top = 2.384186E-07!
      Me.txtRegularStopTime.Width = 0.625!
      '
      'txtRegularStartTime
      '
      Me.txtRegularStartTime.DataField = "RegularStartTime"
      Me.txtRegularStartTime.Height = 0.1666667!
      Me.txtRegularStartTime.Left = 0.8963331!
      Me.txtRegularStartTime.Name = "txtRegularStartTime"
      Me.txtRegularStartTime.OutputFormat = resources.GetString("txtRegularStartTime.OutputFormat")
      Me.txtRegularStartTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
      Me.txtRegularStartTime.Tag = ""
      Me.txtRegularStartTime.Text = "RegularStartTime"
      Me.txtRegularStartTime.Top = 2.384186E-07!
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
      Me.lnDayTime.Top = 4.25!
      Me.lnDayTime.Width = 2.145833!
      Me.lnDayTime.X1 = 0.04166667!
      Me.lnDayTime.X2 = 2.1875!
      Me.lnDayTime.Y1 = 4.25!
      Me.lnDayTime.Y2 = 4.25!
      '
      'lnVDayTime
      '
      Me.lnVDayTime.Height = 0.0!
      Me.lnVDayTime.Left = 2.458333!
      Me.lnVDayTime.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
      Me.lnVDayTime.LineWeight = 0.0!
      Me.lnVDayTime.Name = "lnVDayTime"
      Me.lnVDayTime.Tag = ""
      Me.lnVDayTime.Top = 4.25!
      Me.lnVDayTime.Width = 2.135417!
      Me.lnVDayTime.X1 = 2.458333!
      Me.lnVDayTime.X2 = 4.59375!
      Me.lnVDayTime.Y1 = 4.25!
      Me.lnVDayTime.Y2 = 4.25!
      '
      'lnFixedFeeLabels
      '
      Me.lnFixedFeeLabels.Height = 0.0!
      Me.lnFixedFeeLabels.Left = 4.84375!
      Me.lnFixedFeeLabels.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
      Me.lnFixedFeeLabels.LineWeight = 0.0!
      Me.lnFixedFeeLabels.Name = "lnFixedFeeLabels"
      Me.lnFixedFeeLabels.Tag = ""
      Me.lnFixedFeeLabels.Top = 4.25!
      Me.lnFixedFeeLabels.Width = 3.135417!
      Me.lnFixedFeeLabels.X1 = 4.84375!
      Me.lnFixedFeeLabels.X2 = 7.979167!
      Me.lnFixedFeeLabels.Y1 = 4.25!
      Me.lnFixedFeeLabels.Y2 = 4.25!
      '
      'PageFooter
      '
      Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCreationDate, Me.Label86, Me.txtCurrentDate, Me.txtEffectiveDate, Me.Label168, Me.Label169, Me.txtFooterAgency1_Location, Me.txtFooterAgency1_Telephone, Me.txtFooterAgency1_Address, Me.txtFooterAgency1_Website, Me.txtFooterAgency2_Location, Me.txtFooterAgency2_TelephoneFax, Me.txtFooterAgency2_Address, Me.txtFooterAgency5_Location, Me.txtFooterAgency5_Telephone, Me.txtFooterAgency5_Address, Me.txtFooterAgency6_Location, Me.txtFooterAgency6_Telephone, Me.txtFooterAgency6_Address, Me.Label107})
      Me.PageFooter.Height = 2.302083!
      Me.PageFooter.Name = "PageFooter"
      '
      'txtCreationDate
      '
      Me.txtCreationDate.DataField = "CreationDate"
      Me.txtCreationDate.Height = 0.1666667!
      Me.txtCreationDate.Left = 6.802083!
      Me.txtCreationDate.Name = "txtCreationDate"
      Me.txtCreationDate.OutputFormat = resources.GetString("txtCreationDate.OutputFormat")
      Me.txtCreationDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
      Me.txtCreationDate.Tag = ""
      Me.txtCreationDate.Text = "CreationDate"
      Me.txtCreationDate.Top = 4.842877E-08!
      Me.txtCreationDate.Width = 1.0!
      '
      'Label86
      '
      Me.Label86.Height = 0.375!
      Me.Label86.HyperLink = Nothing
      Me.Label86.Left = 0.01041603!
      Me.Label86.Name = "Label86"
      Me.Label86.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
      Me.Label86.Tag = ""
      Me.Label86.Text = "Por favor guarde esta copia para su archivo.  Sí tiene alguna pregunta sobre la ac" &
    "ción descrita arriba, por favor contacte a el (la) especialista de autorización " &
    "(Authorization Specialist)."
      Me.Label86.Top = 0.3333334!
      Me.Label86.Width = 8.0!
      '
      'txtCurrentDate
      '
      Me.txtCurrentDate.DataField = "CurrDate"
      Me.txtCurrentDate.Height = 0.1666667!
      Me.txtCurrentDate.Left = 7.302083!
      Me.txtCurrentDate.Name = "txtCurrentDate"
      Me.txtCurrentDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
      Me.txtCurrentDate.Tag = ""
      Me.txtCurrentDate.Text = "=Date()"
      Me.txtCurrentDate.Top = 0.75!
      Me.txtCurrentDate.Width = 0.7083333!
      '
      'txtEffectiveDate
      '
      Me.txtEffectiveDate.DataField = "EffectiveDate"
      Me.txtEffectiveDate.Height = 0.1666667!
      Me.txtEffectiveDate.Left = 0.8437495!
      Me.txtEffectiveDate.Name = "txtEffectiveDate"
      Me.txtEffectiveDate.OutputFormat = resources.GetString("txtEffectiveDate.OutputFormat")
      Me.txtEffectiveDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
      Me.txtEffectiveDate.Tag = ""
      Me.txtEffectiveDate.Text = "EffectiveDate"
      Me.txtEffectiveDate.Top = 0.75!
      Me.txtEffectiveDate.Width = 1.083333!
      '
      'Label168
      '
      Me.Label168.Height = 0.1666667!
      Me.Label168.HyperLink = Nothing
      Me.Label168.Left = 0.01041603!
      Me.Label168.Name = "Label168"
      Me.Label168.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
      Me.Label168.Tag = ""
      Me.Label168.Text = "Fecha Efectiva:"
      Me.Label168.Top = 0.75!
      Me.Label168.Width = 0.7916667!
      '
      'Label169
      '
      Me.Label169.Height = 0.1666667!
      Me.Label169.HyperLink = Nothing
      Me.Label169.Left = 5.885416!
      Me.Label169.Name = "Label169"
      Me.Label169.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: right"
      Me.Label169.Tag = ""
      Me.Label169.Text = "Fecha de Impresión:"
      Me.Label169.Top = 0.75!
      Me.Label169.Width = 1.364583!
      '
      'txtFooterAgency1_Location
      '
      Me.txtFooterAgency1_Location.DataField = "FooterAgency1_Location"
      Me.txtFooterAgency1_Location.Height = 0.1666667!
      Me.txtFooterAgency1_Location.Left = 0.8854162!
      Me.txtFooterAgency1_Location.Name = "txtFooterAgency1_Location"
      Me.txtFooterAgency1_Location.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left"
      Me.txtFooterAgency1_Location.Tag = ""
      Me.txtFooterAgency1_Location.Text = "FooterAgency1_Location"
      Me.txtFooterAgency1_Location.Top = 1.052083!
      Me.txtFooterAgency1_Location.Width = 3.125!
      '
      'txtFooterAgency1_Telephone
      '
      Me.txtFooterAgency1_Telephone.DataField = "FooterAgency1_Telephone"
      Me.txtFooterAgency1_Telephone.Height = 0.1666667!
      Me.txtFooterAgency1_Telephone.Left = 0.8854162!
      Me.txtFooterAgency1_Telephone.Name = "txtFooterAgency1_Telephone"
      Me.txtFooterAgency1_Telephone.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left"
      Me.txtFooterAgency1_Telephone.Tag = ""
      Me.txtFooterAgency1_Telephone.Text = "FooterAgency1_Telephone"
      Me.txtFooterAgency1_Telephone.Top = 1.21875!
      Me.txtFooterAgency1_Telephone.Width = 3.125!
      '
      'txtFooterAgency1_Address
      '
      Me.txtFooterAgency1_Address.DataField = "FooterAgency1_Address"
      Me.txtFooterAgency1_Address.Height = 0.1666667!
      Me.txtFooterAgency1_Address.Left = 0.8854162!
      Me.txtFooterAgency1_Address.Name = "txtFooterAgency1_Address"
      Me.txtFooterAgency1_Address.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left"
      Me.txtFooterAgency1_Address.Tag = ""
      Me.txtFooterAgency1_Address.Text = "FooterAgency1_Address"
      Me.txtFooterAgency1_Address.Top = 1.385417!
      Me.txtFooterAgency1_Address.Width = 3.125!
      '
      'txtFooterAgency1_Website
      '
      Me.txtFooterAgency1_Website.DataField = "FooterAgency1_Website"
      Me.txtFooterAgency1_Website.Height = 0.1666667!
      Me.txtFooterAgency1_Website.Left = 0.8854162!
      Me.txtFooterAgency1_Website.Name = "txtFooterAgency1_Website"
      Me.txtFooterAgency1_Website.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left"
      Me.txtFooterAgency1_Website.Tag = ""
      Me.txtFooterAgency1_Website.Text = "FooterAgency1_Website"
      Me.txtFooterAgency1_Website.Top = 1.552083!
      Me.txtFooterAgency1_Website.Width = 3.125!
      '
      'txtFooterAgency2_Location
      '
      Me.txtFooterAgency2_Location.DataField = "FooterAgency2_Location"
      Me.txtFooterAgency2_Location.Height = 0.1666667!
      Me.txtFooterAgency2_Location.Left = 0.8854162!
      Me.txtFooterAgency2_Location.Name = "txtFooterAgency2_Location"
      Me.txtFooterAgency2_Location.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left"
      Me.txtFooterAgency2_Location.Tag = ""
      Me.txtFooterAgency2_Location.Text = "FooterAgency2_Location"
      Me.txtFooterAgency2_Location.Top = 1.802083!
      Me.txtFooterAgency2_Location.Width = 3.125!
      '
      'txtFooterAgency2_TelephoneFax
      '
      Me.txtFooterAgency2_TelephoneFax.DataField = "FooterAgency2_Telephone"
      Me.txtFooterAgency2_TelephoneFax.Height = 0.1666667!
      Me.txtFooterAgency2_TelephoneFax.Left = 0.8854162!
      Me.txtFooterAgency2_TelephoneFax.Name = "txtFooterAgency2_TelephoneFax"
      Me.txtFooterAgency2_TelephoneFax.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left"
      Me.txtFooterAgency2_TelephoneFax.Tag = ""
      Me.txtFooterAgency2_TelephoneFax.Text = "=[FooterAgency2_Telephone]"
      Me.txtFooterAgency2_TelephoneFax.Top = 1.96875!
      Me.txtFooterAgency2_TelephoneFax.Width = 3.125!
      '
      'txtFooterAgency2_Address
      '
      Me.txtFooterAgency2_Address.DataField = "FooterAgency2_Address"
      Me.txtFooterAgency2_Address.Height = 0.1666667!
      Me.txtFooterAgency2_Address.Left = 0.8854162!
      Me.txtFooterAgency2_Address.Name = "txtFooterAgency2_Address"
      Me.txtFooterAgency2_Address.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left"
      Me.txtFooterAgency2_Address.Tag = ""
      Me.txtFooterAgency2_Address.Text = "FooterAgency2_Address"
      Me.txtFooterAgency2_Address.Top = 2.135417!
      Me.txtFooterAgency2_Address.Width = 3.125!
      '
      'txtFooterAgency5_Location
      '
      Me.txtFooterAgency5_Location.DataField = "FooterAgency5_Location"
      Me.txtFooterAgency5_Location.Height = 0.1666667!
      Me.txtFooterAgency5_Location.Left = 4.416666!
      Me.txtFooterAgency5_Location.Name = "txtFooterAgency5_Location"
      Me.txtFooterAgency5_Location.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left"
      Me.txtFooterAgency5_Location.Tag = ""
      Me.txtFooterAgency5_Location.Text = "=[FooterAgency5_Location]"
      Me.txtFooterAgency5_Location.Top = 1.052083!
      Me.txtFooterAgency5_Location.Width = 3.5!
      '
      'txtFooterAgency5_Telephone
      '
      Me.txtFooterAgency5_Telephone.DataField = "FooterAgency5_Telephone"
      Me.txtFooterAgency5_Telephone.Height = 0.1666667!
      Me.txtFooterAgency5_Telephone.Left = 4.416666!
      Me.txtFooterAgency5_Telephone.Name = "txtFooterAgency5_Telephone"
      Me.txtFooterAgency5_Telephone.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left"
      Me.txtFooterAgency5_Telephone.Tag = ""
      Me.txtFooterAgency5_Telephone.Text = "=[FooterAgency5_Telephone]"
      Me.txtFooterAgency5_Telephone.Top = 1.21875!
      Me.txtFooterAgency5_Telephone.Width = 3.5!
      '
      'txtFooterAgency5_Address
      '
      Me.txtFooterAgency5_Address.DataField = "FooterAgency5_Address"
      Me.txtFooterAgency5_Address.Height = 0.1666667!
      Me.txtFooterAgency5_Address.Left = 4.416666!
      Me.txtFooterAgency5_Address.Name = "txtFooterAgency5_Address"
      Me.txtFooterAgency5_Address.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left"
      Me.txtFooterAgency5_Address.Tag = ""
      Me.txtFooterAgency5_Address.Text = "=[FooterAgency5_Address]"
      Me.txtFooterAgency5_Address.Top = 1.385417!
      Me.txtFooterAgency5_Address.Width = 3.5!
      '
      'txtFooterAgency6_Location
      '
      Me.txtFooterAgency6_Location.DataField = "FooterAgency6_Location"
      Me.txtFooterAgency6_Location.Height = 0.1666667!
      Me.txtFooterAgency6_Location.Left = 4.427083!
      Me.txtFooterAgency6_Location.Name = "txtFooterAgency6_Location"
      Me.txtFooterAgency6_Location.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left"
      Me.txtFooterAgency6_Location.Tag = ""
      Me.txtFooterAgency6_Location.Text = "=[FooterAgency6_Location]"
      Me.txtFooterAgency6_Location.Top = 1.802083!
      Me.txtFooterAgency6_Location.Width = 3.5!
      '
      'txtFooterAgency6_Telephone
      '
      Me.txtFooterAgency6_Telephone.DataField = "FooterAgency6_Telephone"
      Me.txtFooterAgency6_Telephone.Height = 0.1666667!
      Me.txtFooterAgency6_Telephone.Left = 4.427083!
      Me.txtFooterAgency6_Telephone.Name = "txtFooterAgency6_Telephone"
      Me.txtFooterAgency6_Telephone.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left"
      Me.txtFooterAgency6_Telephone.Tag = ""
      Me.txtFooterAgency6_Telephone.Text = "=[FooterAgency6_Telephone]"
      Me.txtFooterAgency6_Telephone.Top = 1.96875!
      Me.txtFooterAgency6_Telephone.Width = 3.5!
      '
      'txtFooterAgency6_Address
      '
      Me.txtFooterAgency6_Address.DataField = "FooterAgency6_Address"
      Me.txtFooterAgency6_Address.Height = 0.1666667!
      Me.txtFooterAgency6_Address.Left = 4.427083!
      Me.txtFooterAgency6_Address.Name = "txtFooterAgency6_Address"
      Me.txtFooterAgency6_Address.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left"
      Me.txtFooterAgency6_Address.Tag = ""
      Me.txtFooterAgency6_Address.Text = "=[FooterAgency6_Address]"
      Me.txtFooterAgency6_Address.Top = 2.135417!
      Me.txtFooterAgency6_Address.Width = 3.5!
      '
      'Label107
      '
      Me.Label107.Height = 0.1979167!
      Me.Label107.HyperLink = Nothing
      Me.Label107.Left = 0.01041603!
      Me.Label107.Name = "Label107"
      Me.Label107.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
      Me.Label107.Tag = ""
      Me.Label107.Text = "FIRMA AUTORIZADA DE TALREVAN ____________________________________________________________________ FECHA ____________________"
      Me.Label107.Top = 4.842877E-08!
      Me.Label107.Width = 8.0!
      '
      'GroupHeader1
      '
      Me.GroupHeader1.Height = 0.0!
      Me.GroupHeader1.Name = "GroupHeader1"
      '
      'NotesFooter
      '
      Me.NotesFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNotes, Me.Label234, Me.Line235})
      Me.NotesFooter.Height = 0.4166667!
      Me.NotesFooter.KeepTogether = True
      Me.NotesFooter.Name = "NotesFooter"
      '
      'txtNotes
      '
      Me.txtNotes.DataField = "Notes"
      Me.txtNotes.Height = 0.1666667!
      Me.txtNotes.Left = 0.07291644!
      Me.txtNotes.Name = "txtNotes"
      Me.txtNotes.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
      Me.txtNotes.Tag = ""
      Me.txtNotes.Text = "Notes"
      Me.txtNotes.Top = 0.25!
      Me.txtNotes.Width = 7.916667!
      '
      'Label234
      '
      Me.Label234.Height = 0.1666667!
      Me.Label234.HyperLink = Nothing
      Me.Label234.Left = 0.07291644!
      Me.Label234.Name = "Label234"
      Me.Label234.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold; " &
    "text-align: left"
      Me.Label234.Tag = ""
      Me.Label234.Text = "Notas"
      Me.Label234.Top = 0.0!
      Me.Label234.Width = 2.416667!
      '
      'Line235
      '
      Me.Line235.Height = 0.0!
      Me.Line235.Left = 0.03124976!
      Me.Line235.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
      Me.Line235.LineWeight = 2.0!
      Me.Line235.Name = "Line235"
      Me.Line235.Tag = ""
      Me.Line235.Top = 0.2083333!
      Me.Line235.Width = 7.958333!
      Me.Line235.X1 = 0.03124976!
      Me.Line235.X2 = 7.989583!
      Me.Line235.Y1 = 0.2083333!
      Me.Line235.Y2 = 0.2083333!
      '
      'GroupHeader2
      '
      Me.GroupHeader2.Height = 0.0!
      Me.GroupHeader2.Name = "GroupHeader2"
      '
      'RMRFooter
      '
      Me.RMRFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Line2, Me.CertificateReport_TALREVAN_RMR_Spanish})
      Me.RMRFooter.Height = 0.4166667!
      Me.RMRFooter.KeepTogether = True
      Me.RMRFooter.Name = "RMRFooter"
      '
      'Label2
      '
      Me.Label2.Height = 0.167!
      Me.Label2.HyperLink = Nothing
      Me.Label2.Left = 0.05981946!
      Me.Label2.Name = "Label2"
      Me.Label2.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold; " &
    "text-align: left"
      Me.Label2.Tag = ""
      Me.Label2.Text = "Tasa de Mercado Regional:"
      Me.Label2.Top = 0.0!
      Me.Label2.Width = 2.409181!
      '
      'Line2
      '
      Me.Line2.Height = 0.0!
      Me.Line2.Left = 0.0178194!
      Me.Line2.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
      Me.Line2.LineWeight = 2.0!
      Me.Line2.Name = "Line2"
      Me.Line2.Tag = ""
      Me.Line2.Top = 0.167!
      Me.Line2.Width = 7.969001!
      Me.Line2.X1 = 0.0178194!
      Me.Line2.X2 = 7.98682!
      Me.Line2.Y1 = 0.167!
      Me.Line2.Y2 = 0.167!
      '
      'CertificateReport_TALREVAN_RMR_Spanish
      '
      Me.CertificateReport_TALREVAN_RMR_Spanish.CloseBorder = False
      Me.CertificateReport_TALREVAN_RMR_Spanish.Height = 0.1666667!
      Me.CertificateReport_TALREVAN_RMR_Spanish.Left = 0.052!
      Me.CertificateReport_TALREVAN_RMR_Spanish.Name = "CertificateReport_TALREVAN_RMR_Spanish"
      Me.CertificateReport_TALREVAN_RMR_Spanish.Report = Nothing
      Me.CertificateReport_TALREVAN_RMR_Spanish.ReportName = "CertificateReport_TALREVAN_RMR_Spanish"
      Me.CertificateReport_TALREVAN_RMR_Spanish.Top = 0.208!
      Me.CertificateReport_TALREVAN_RMR_Spanish.Width = 7.938194!
      '
      'GroupHeader3
      '
      Me.GroupHeader3.Height = 0.0!
      Me.GroupHeader3.Name = "GroupHeader3"
      '
      'OtherRatesFooter
      '
      Me.OtherRatesFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderNOAReport_OtherRates, Me.Label225, Me.Line226, Me.Label227, Me.Label228, Me.Label229, Me.Line230, Me.Label231, Me.Label232})
      Me.OtherRatesFooter.Height = 0.6249999!
      Me.OtherRatesFooter.KeepTogether = True
      Me.OtherRatesFooter.Name = "OtherRatesFooter"
      '
      'ProviderNOAReport_OtherRates
      '
      Me.ProviderNOAReport_OtherRates.CloseBorder = False
      Me.ProviderNOAReport_OtherRates.Height = 0.1666667!
      Me.ProviderNOAReport_OtherRates.Left = 0.0621528!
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
      Me.Label225.Left = 0.0621528!
      Me.Label225.Name = "Label225"
      Me.Label225.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold; " &
    "text-align: left"
      Me.Label225.Tag = ""
      Me.Label225.Text = "Otras Tarifas"
      Me.Label225.Top = -7.450581E-09!
      Me.Label225.Width = 2.416667!
      '
      'Line226
      '
      Me.Line226.Height = 0.0!
      Me.Line226.Left = 0.02048612!
      Me.Line226.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
      Me.Line226.LineWeight = 2.0!
      Me.Line226.Name = "Line226"
      Me.Line226.Tag = ""
      Me.Line226.Top = 0.2083333!
      Me.Line226.Width = 7.958333!
      Me.Line226.X1 = 0.02048612!
      Me.Line226.X2 = 7.97882!
      Me.Line226.Y1 = 0.2083333!
      Me.Line226.Y2 = 0.2083333!
      '
      'Label227
      '
      Me.Label227.Height = 0.15625!
      Me.Label227.HyperLink = Nothing
      Me.Label227.Left = 1.062153!
      Me.Label227.Name = "Label227"
      Me.Label227.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
      Me.Label227.Tag = ""
      Me.Label227.Text = "TC/TP"
      Me.Label227.Top = 0.25!
      Me.Label227.Width = 0.6666667!
      '
      'Label228
      '
      Me.Label228.Height = 0.15625!
      Me.Label228.HyperLink = Nothing
      Me.Label228.Left = 2.062153!
      Me.Label228.Name = "Label228"
      Me.Label228.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
      Me.Label228.Tag = ""
      Me.Label228.Text = "Reg/Vac"
      Me.Label228.Top = 0.25!
      Me.Label228.Width = 0.625!
      '
      'Label229
      '
      Me.Label229.Height = 0.15625!
      Me.Label229.HyperLink = Nothing
      Me.Label229.Left = 0.0621528!
      Me.Label229.Name = "Label229"
      Me.Label229.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
      Me.Label229.Tag = ""
      Me.Label229.Text = "Tipo de Cuota"
      Me.Label229.Top = 0.25!
      Me.Label229.Width = 0.75!
      '
      'Line230
      '
      Me.Line230.Height = 0.0!
      Me.Line230.Left = 0.03090278!
      Me.Line230.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
      Me.Line230.LineWeight = 0.0!
      Me.Line230.Name = "Line230"
      Me.Line230.Tag = ""
      Me.Line230.Top = 0.4166667!
      Me.Line230.Width = 7.958333!
      Me.Line230.X1 = 0.03090278!
      Me.Line230.X2 = 7.989236!
      Me.Line230.Y1 = 0.4166667!
      Me.Line230.Y2 = 0.4166667!
      '
      'Label231
      '
      Me.Label231.Height = 0.15625!
      Me.Label231.HyperLink = Nothing
      Me.Label231.Left = 3.062153!
      Me.Label231.Name = "Label231"
      Me.Label231.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
      Me.Label231.Tag = ""
      Me.Label231.Text = "Descripción"
      Me.Label231.Top = 0.25!
      Me.Label231.Width = 1.25!
      '
      'Label232
      '
      Me.Label232.Height = 0.15625!
      Me.Label232.HyperLink = Nothing
      Me.Label232.Left = 7.312153!
      Me.Label232.Name = "Label232"
      Me.Label232.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
      Me.Label232.Tag = ""
      Me.Label232.Text = "Cuota"
      Me.Label232.Top = 0.25!
      Me.Label232.Width = 0.6666667!
      '
      'GroupHeader4
      '
      Me.GroupHeader4.Height = 0.0!
      Me.GroupHeader4.Name = "GroupHeader4"
      '
      'TotalHoursFooter
      '
      Me.TotalHoursFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNoFixedFees_Footer, Me.txtRegWeeklyHours, Me.Label172, Me.txtVacWeeklyHours, Me.Label174, Me.txtFeeTotal, Me.lblFixedFeeTotal, Me.Line1, Me.Line3, Me.lnFixedFee_3})
      Me.TotalHoursFooter.Height = 0.21875!
      Me.TotalHoursFooter.KeepTogether = True
      Me.TotalHoursFooter.Name = "TotalHoursFooter"
      '
      'txtNoFixedFees_Footer
      '
      Me.txtNoFixedFees_Footer.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
      Me.txtNoFixedFees_Footer.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
      Me.txtNoFixedFees_Footer.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
      Me.txtNoFixedFees_Footer.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
      Me.txtNoFixedFees_Footer.DataField = "NoFixedFees"
      Me.txtNoFixedFees_Footer.Height = 0.1666667!
      Me.txtNoFixedFees_Footer.Left = 4.21875!
      Me.txtNoFixedFees_Footer.Name = "txtNoFixedFees_Footer"
      Me.txtNoFixedFees_Footer.Style = "background-color: #80FFFF; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: left; ddo-char-set: 1"
      Me.txtNoFixedFees_Footer.Tag = ""
      Me.txtNoFixedFees_Footer.Text = "NoFixedFees"
      Me.txtNoFixedFees_Footer.Top = 0.04166667!
      Me.txtNoFixedFees_Footer.Visible = False
      Me.txtNoFixedFees_Footer.Width = 1.0!
      '
      'txtRegWeeklyHours
      '
      Me.txtRegWeeklyHours.DataField = "RegWeeklyHours"
      Me.txtRegWeeklyHours.Height = 0.1666667!
      Me.txtRegWeeklyHours.Left = 1.21875!
      Me.txtRegWeeklyHours.Name = "txtRegWeeklyHours"
      Me.txtRegWeeklyHours.OutputFormat = resources.GetString("txtRegWeeklyHours.OutputFormat")
      Me.txtRegWeeklyHours.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
      Me.txtRegWeeklyHours.Tag = ""
      Me.txtRegWeeklyHours.Text = "RegWeeklyHours"
      Me.txtRegWeeklyHours.Top = 0.04166667!
      Me.txtRegWeeklyHours.Width = 0.9583333!
      '
      'Label172
      '
      Me.Label172.Height = 0.1666667!
      Me.Label172.HyperLink = Nothing
      Me.Label172.Left = 0.05208302!
      Me.Label172.Name = "Label172"
      Me.Label172.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
      Me.Label172.Tag = ""
      Me.Label172.Text = "Horas en Total:"
      Me.Label172.Top = 0.04166667!
      Me.Label172.Width = 0.7916667!
      '
      'txtVacWeeklyHours
      '
      Me.txtVacWeeklyHours.DataField = "VacWeeklyHours"
      Me.txtVacWeeklyHours.Height = 0.1666667!
      Me.txtVacWeeklyHours.Left = 3.635416!
      Me.txtVacWeeklyHours.Name = "txtVacWeeklyHours"
      Me.txtVacWeeklyHours.OutputFormat = resources.GetString("txtVacWeeklyHours.OutputFormat")
      Me.txtVacWeeklyHours.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
      Me.txtVacWeeklyHours.Tag = ""
      Me.txtVacWeeklyHours.Text = "VacWeeklyHours"
      Me.txtVacWeeklyHours.Top = 0.04166667!
      Me.txtVacWeeklyHours.Width = 0.9583333!
      '
      'Label174
      '
      Me.Label174.Height = 0.1666667!
      Me.Label174.HyperLink = Nothing
      Me.Label174.Left = 2.46875!
      Me.Label174.Name = "Label174"
      Me.Label174.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
      Me.Label174.Tag = ""
      Me.Label174.Text = "Horas en Total:"
      Me.Label174.Top = 0.04166667!
      Me.Label174.Width = 0.7916667!
      '
      'txtFeeTotal
      '
      Me.txtFeeTotal.DataField = "FeeTotal"
      Me.txtFeeTotal.Height = 0.1666667!
      Me.txtFeeTotal.Left = 7.260417!
      Me.txtFeeTotal.Name = "txtFeeTotal"
      Me.txtFeeTotal.OutputFormat = resources.GetString("txtFeeTotal.OutputFormat")
      Me.txtFeeTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
      Me.txtFeeTotal.Tag = ""
      Me.txtFeeTotal.Text = "FeeTotal"
      Me.txtFeeTotal.Top = 0.04166667!
      Me.txtFeeTotal.Width = 0.7083333!
      '
      'lblFixedFeeTotal
      '
      Me.lblFixedFeeTotal.DataField = ""
      Me.lblFixedFeeTotal.Height = 0.1666667!
      Me.lblFixedFeeTotal.HyperLink = Nothing
      Me.lblFixedFeeTotal.Left = 4.885417!
      Me.lblFixedFeeTotal.Name = "lblFixedFeeTotal"
      Me.lblFixedFeeTotal.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
      Me.lblFixedFeeTotal.Tag = ""
      Me.lblFixedFeeTotal.Text = "Total:"
      Me.lblFixedFeeTotal.Top = 0.04166667!
      Me.lblFixedFeeTotal.Width = 2.333333!
      '
      'Line1
      '
      Me.Line1.Height = 0.0!
      Me.Line1.Left = 0.026!
      Me.Line1.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
      Me.Line1.LineWeight = 2.0!
      Me.Line1.Name = "Line1"
      Me.Line1.Tag = ""
      Me.Line1.Top = 0.0!
      Me.Line1.Width = 2.1875!
      Me.Line1.X1 = 0.026!
      Me.Line1.X2 = 2.2135!
      Me.Line1.Y1 = 0.0!
      Me.Line1.Y2 = 0.0!
      '
      'Line3
      '
      Me.Line3.Height = 0.0!
      Me.Line3.Left = 2.43225!
      Me.Line3.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
      Me.Line3.LineWeight = 2.0!
      Me.Line3.Name = "Line3"
      Me.Line3.Tag = ""
      Me.Line3.Top = 0.0!
      Me.Line3.Width = 2.197917!
      Me.Line3.X1 = 2.43225!
      Me.Line3.X2 = 4.630167!
      Me.Line3.Y1 = 0.0!
      Me.Line3.Y2 = 0.0!
      '
      'lnFixedFee_3
      '
      Me.lnFixedFee_3.Height = 0.0!
      Me.lnFixedFee_3.Left = 4.817667!
      Me.lnFixedFee_3.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
      Me.lnFixedFee_3.LineWeight = 2.0!
      Me.lnFixedFee_3.Name = "lnFixedFee_3"
      Me.lnFixedFee_3.Tag = ""
      Me.lnFixedFee_3.Top = 0.0!
      Me.lnFixedFee_3.Width = 3.177083!
      Me.lnFixedFee_3.X1 = 4.817667!
      Me.lnFixedFee_3.X2 = 7.99475!
      Me.lnFixedFee_3.Y1 = 0.0!
      Me.lnFixedFee_3.Y2 = 0.0!
      '
      'GroupHeader5
      '
      Me.GroupHeader5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label3, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label9, Me.Label10, Me.lblFixedFeeType, Me.lblFixedFeeDescription, Me.lblFixedFeeDate, Me.lblFixedFeeAmount, Me.Label15, Me.Line5, Me.TextBox7, Me.Label16, Me.TextBox8, Me.Label17, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.Label18, Me.Label19, Me.TextBox13, Me.Label20, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Line6, Me.Line7, Me.lblFixedFees, Me.lnFixedFee, Me.Label26, Me.Label27, Me.txtNoFixedFees_Header, Me.TextBox15, Me.Label28, Me.TextBox16, Me.Label29, Me.TextBox17, Me.Label30, Me.TextBox18, Me.Label31, Me.TextBox19, Me.Label32, Me.TextBox20, Me.Label33, Me.TextBox21, Me.Line9, Me.Line10, Me.lnFixedFee_2, Me.LogoImage})
      Me.GroupHeader5.Height = 4.24!
      Me.GroupHeader5.Name = "GroupHeader5"
      Me.GroupHeader5.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
      '
      'Label3
      '
      Me.Label3.Height = 0.3645833!
      Me.Label3.HyperLink = Nothing
      Me.Label3.Left = 0.09374984!
      Me.Label3.Name = "Label3"
      Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
      Me.Label3.Tag = ""
      Me.Label3.Text = "Al aceptar esta notificación, el proveedor certifica que la cuota dada en acuerdo," &
    " no excede la cuota que usted cobraría a familias no subsidiadas por el mismo ho" &
    "rario de cuidado."
      Me.Label3.Top = 3.25!
      Me.Label3.Width = 7.375!
      '
      'TextBox1
      '
      Me.TextBox1.DataField = "RegRateType"
      Me.TextBox1.Height = 0.1666667!
      Me.TextBox1.Left = 1.71875!
      Me.TextBox1.Name = "TextBox1"
      Me.TextBox1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
      Me.TextBox1.Tag = ""
      Me.TextBox1.Text = "RegRateType"
      Me.TextBox1.Top = 3.666667!
      Me.TextBox1.Width = 0.7496673!
      '
      'TextBox2
      '
      Me.TextBox2.DataField = "VacRateType"
      Me.TextBox2.Height = 0.1666667!
      Me.TextBox2.Left = 4.177083!
      Me.TextBox2.Name = "TextBox2"
      Me.TextBox2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
      Me.TextBox2.Tag = ""
      Me.TextBox2.Text = "VacRateType"
      Me.TextBox2.Top = 3.666667!
      Me.TextBox2.Width = 0.7403333!
      '
      'TextBox3
      '
      Me.TextBox3.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
      Me.TextBox3.DataField = "VacPartTimeRate"
      Me.TextBox3.Height = 0.1666667!
      Me.TextBox3.Left = 3.96875!
      Me.TextBox3.Name = "TextBox3"
      Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
      Me.TextBox3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
      Me.TextBox3.Tag = ""
      Me.TextBox3.Text = "VacPartTimeRate"
      Me.TextBox3.Top = 3.875!
      Me.TextBox3.Width = 0.5409721!
      '
      'TextBox4
      '
      Me.TextBox4.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
      Me.TextBox4.DataField = "VacFullTimeRate"
      Me.TextBox4.Height = 0.1666667!
      Me.TextBox4.Left = 2.760417!
      Me.TextBox4.Name = "TextBox4"
      Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
      Me.TextBox4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
      Me.TextBox4.Tag = ""
      Me.TextBox4.Text = "VacFullTimeRate"
      Me.TextBox4.Top = 3.875!
      Me.TextBox4.Width = 0.5409721!
      '
      'TextBox5
      '
      Me.TextBox5.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
      Me.TextBox5.DataField = "RegPartTimeRate"
      Me.TextBox5.Height = 0.1666667!
      Me.TextBox5.Left = 1.573416!
      Me.TextBox5.Name = "TextBox5"
      Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
      Me.TextBox5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
      Me.TextBox5.Tag = ""
      Me.TextBox5.Text = "RegPartTimeRate"
      Me.TextBox5.Top = 3.875!
      Me.TextBox5.Width = 0.5416667!
      '
      'TextBox6
      '
      Me.TextBox6.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
      Me.TextBox6.DataField = "RegFullTimeRate"
      Me.TextBox6.Height = 0.1666667!
      Me.TextBox6.Left = 0.4067497!
      Me.TextBox6.Name = "TextBox6"
      Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
      Me.TextBox6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
      Me.TextBox6.Tag = ""
      Me.TextBox6.Text = "RegFullTimeRate"
      Me.TextBox6.Top = 3.875!
      Me.TextBox6.Width = 0.5416667!
      '
      'Label4
      '
      Me.Label4.Height = 0.15625!
      Me.Label4.HyperLink = Nothing
      Me.Label4.Left = 0.07341628!
      Me.Label4.Name = "Label4"
      Me.Label4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
      Me.Label4.Tag = ""
      Me.Label4.Text = "Día de la Semana"
      Me.Label4.Top = 4.083333!
      Me.Label4.Width = 1.0!
      '
      'Label5
      '
      Me.Label5.Height = 0.15625!
      Me.Label5.HyperLink = Nothing
      Me.Label5.Left = 0.9067498!
      Me.Label5.Name = "Label5"
      Me.Label5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
      Me.Label5.Tag = ""
      Me.Label5.Text = "Entrada"
      Me.Label5.Top = 4.083333!
      Me.Label5.Width = 0.6354167!
      '
      'Label6
      '
      Me.Label6.Height = 0.15625!
      Me.Label6.HyperLink = Nothing
      Me.Label6.Left = 1.531749!
      Me.Label6.Name = "Label6"
      Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
      Me.Label6.Tag = ""
      Me.Label6.Text = "Salida"
      Me.Label6.Top = 4.083333!
      Me.Label6.Width = 0.6666667!
      '
      'Label7
      '
      Me.Label7.Height = 0.15625!
      Me.Label7.HyperLink = Nothing
      Me.Label7.Left = 2.490083!
      Me.Label7.Name = "Label7"
      Me.Label7.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
      Me.Label7.Tag = ""
      Me.Label7.Text = "Día de la Semana"
      Me.Label7.Top = 4.083333!
      Me.Label7.Width = 1.0!
      '
      'Label9
      '
      Me.Label9.Height = 0.15625!
      Me.Label9.HyperLink = Nothing
      Me.Label9.Left = 3.323417!
      Me.Label9.Name = "Label9"
      Me.Label9.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
      Me.Label9.Tag = ""
      Me.Label9.Text = "Entrada"
      Me.Label9.Top = 4.083333!
      Me.Label9.Width = 0.6354167!
      '
      'Label10
      '
      Me.Label10.Height = 0.15625!
      Me.Label10.HyperLink = Nothing
      Me.Label10.Left = 3.948417!
      Me.Label10.Name = "Label10"
      Me.Label10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
      Me.Label10.Tag = ""
      Me.Label10.Text = "Salida"
      Me.Label10.Top = 4.083333!
      Me.Label10.Width = 0.6666667!
      '
      'lblFixedFeeType
      '
      Me.lblFixedFeeType.DataField = ""
      Me.lblFixedFeeType.Height = 0.15625!
      Me.lblFixedFeeType.HyperLink = Nothing
      Me.lblFixedFeeType.Left = 4.917167!
      Me.lblFixedFeeType.Name = "lblFixedFeeType"
      Me.lblFixedFeeType.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
      Me.lblFixedFeeType.Tag = ""
      Me.lblFixedFeeType.Text = "Tipo"
      Me.lblFixedFeeType.Top = 4.083333!
      Me.lblFixedFeeType.Width = 0.4895833!
      '
      'lblFixedFeeDescription
      '
      Me.lblFixedFeeDescription.DataField = ""
      Me.lblFixedFeeDescription.Height = 0.15625!
      Me.lblFixedFeeDescription.HyperLink = Nothing
      Me.lblFixedFeeDescription.Left = 5.448417!
      Me.lblFixedFeeDescription.Name = "lblFixedFeeDescription"
      Me.lblFixedFeeDescription.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
      Me.lblFixedFeeDescription.Tag = ""
      Me.lblFixedFeeDescription.Text = "Descripción"
      Me.lblFixedFeeDescription.Top = 4.083333!
      Me.lblFixedFeeDescription.Width = 1.25!
      '
      'lblFixedFeeDate
      '
      Me.lblFixedFeeDate.DataField = ""
      Me.lblFixedFeeDate.Height = 0.15625!
      Me.lblFixedFeeDate.HyperLink = Nothing
      Me.lblFixedFeeDate.Left = 6.740083!
      Me.lblFixedFeeDate.Name = "lblFixedFeeDate"
      Me.lblFixedFeeDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
      Me.lblFixedFeeDate.Tag = ""
      Me.lblFixedFeeDate.Text = " Fecha"
      Me.lblFixedFeeDate.Top = 4.083333!
      Me.lblFixedFeeDate.Width = 0.625!
      '
      'lblFixedFeeAmount
      '
      Me.lblFixedFeeAmount.DataField = ""
      Me.lblFixedFeeAmount.Height = 0.15625!
      Me.lblFixedFeeAmount.HyperLink = Nothing
      Me.lblFixedFeeAmount.Left = 7.323416!
      Me.lblFixedFeeAmount.Name = "lblFixedFeeAmount"
      Me.lblFixedFeeAmount.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
      Me.lblFixedFeeAmount.Tag = ""
      Me.lblFixedFeeAmount.Text = "Cantidad"
      Me.lblFixedFeeAmount.Top = 4.083333!
      Me.lblFixedFeeAmount.Width = 0.6666667!
      '
      'Label15
      '
      Me.Label15.Height = 0.7083333!
      Me.Label15.HyperLink = Nothing
      Me.Label15.Left = 0.01041651!
      Me.Label15.Name = "Label15"
      Me.Label15.Style = "background-color: White; color: Navy; font-family: Times New Roman; font-size: 20" &
    "pt; font-style: italic; font-weight: bold; text-align: left"
      Me.Label15.Tag = ""
      Me.Label15.Text = "Certificado" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Cuidado Infantil"
      Me.Label15.Top = 1.375!
      Me.Label15.Width = 3.708333!
      '
      'Line5
      '
      Me.Line5.Height = 0.0!
      Me.Line5.Left = 0.01041651!
      Me.Line5.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
      Me.Line5.LineWeight = 2.0!
      Me.Line5.Name = "Line5"
      Me.Line5.Tag = ""
      Me.Line5.Top = 1.291667!
      Me.Line5.Width = 8.0!
      Me.Line5.X1 = 0.01041651!
      Me.Line5.X2 = 8.010416!
      Me.Line5.Y1 = 1.291667!
      Me.Line5.Y2 = 1.291667!
      '
      'TextBox7
      '
      Me.TextBox7.DataField = "ChildName"
      Me.TextBox7.Height = 0.1666667!
      Me.TextBox7.Left = 5.635417!
      Me.TextBox7.Name = "TextBox7"
      Me.TextBox7.Style = "color: Black; font-weight: bold; text-align: left; white-space: nowrap; ddo-wrap-" &
    "mode: nowrap"
      Me.TextBox7.Tag = ""
      Me.TextBox7.Text = "ChildName"
      Me.TextBox7.Top = 2.291667!
      Me.TextBox7.Width = 2.333333!
      '
      'Label16
      '
      Me.Label16.Height = 0.1875!
      Me.Label16.HyperLink = Nothing
      Me.Label16.Left = 4.59375!
      Me.Label16.Name = "Label16"
      Me.Label16.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold; " &
    "text-align: left"
      Me.Label16.Tag = ""
      Me.Label16.Text = "Niño:"
      Me.Label16.Top = 2.291667!
      Me.Label16.Width = 1.0!
      '
      'TextBox8
      '
      Me.TextBox8.DataField = "StartDate"
      Me.TextBox8.Height = 0.1666667!
      Me.TextBox8.Left = 5.635417!
      Me.TextBox8.Name = "TextBox8"
      Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
      Me.TextBox8.Style = "color: Black; font-weight: normal; text-align: left"
      Me.TextBox8.Tag = ""
      Me.TextBox8.Text = "StartDate"
      Me.TextBox8.Top = 3.041667!
      Me.TextBox8.Width = 0.9166667!
      '
      'Label17
      '
      Me.Label17.Height = 0.1875!
      Me.Label17.HyperLink = Nothing
      Me.Label17.Left = 4.59375!
      Me.Label17.Name = "Label17"
      Me.Label17.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold; " &
    "text-align: left"
      Me.Label17.Tag = ""
      Me.Label17.Text = "Comenzando el:"
      Me.Label17.Top = 3.041667!
      Me.Label17.Width = 0.9895833!
      '
      'TextBox9
      '
      Me.TextBox9.DataField = "ProviderName"
      Me.TextBox9.Height = 0.15625!
      Me.TextBox9.Left = 0.09374984!
      Me.TextBox9.Name = "TextBox9"
      Me.TextBox9.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-wrap-mode: nowrap"
      Me.TextBox9.Tag = ""
      Me.TextBox9.Text = "ProviderName"
      Me.TextBox9.Top = 2.208333!
      Me.TextBox9.Width = 2.833333!
      '
      'TextBox10
      '
      Me.TextBox10.DataField = "ProviderAddress"
      Me.TextBox10.Height = 0.1666667!
      Me.TextBox10.Left = 0.09374984!
      Me.TextBox10.Name = "TextBox10"
      Me.TextBox10.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-wrap-mode: nowrap"
      Me.TextBox10.Tag = ""
      Me.TextBox10.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2]"
      Me.TextBox10.Top = 2.416667!
      Me.TextBox10.Width = 2.833333!
      '
      'TextBox11
      '
      Me.TextBox11.DataField = "ProviderCityStateZip"
      Me.TextBox11.Height = 0.1666667!
      Me.TextBox11.Left = 0.09374984!
      Me.TextBox11.Name = "TextBox11"
      Me.TextBox11.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-wrap-mode: nowrap"
      Me.TextBox11.Tag = ""
      Me.TextBox11.Text = "=FixCityStateZip([ProviderCity],[ProviderState],[ProviderZipCode])"
      Me.TextBox11.Top = 2.625!
      Me.TextBox11.Width = 2.833333!
      '
      'TextBox12
      '
      Me.TextBox12.DataField = "FamilyName"
      Me.TextBox12.Height = 0.1666667!
      Me.TextBox12.Left = 5.635417!
      Me.TextBox12.Name = "TextBox12"
      Me.TextBox12.Style = "color: Black; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap" &
    "-mode: nowrap"
      Me.TextBox12.Tag = ""
      Me.TextBox12.Text = "FamilyName"
      Me.TextBox12.Top = 2.541667!
      Me.TextBox12.Width = 2.333333!
      '
      'Label18
      '
      Me.Label18.Height = 0.1875!
      Me.Label18.HyperLink = Nothing
      Me.Label18.Left = 4.59375!
      Me.Label18.Name = "Label18"
      Me.Label18.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold; " &
    "text-align: left"
      Me.Label18.Tag = ""
      Me.Label18.Text = "Padre A:"
      Me.Label18.Top = 2.541667!
      Me.Label18.Width = 1.0!
      '
      'Label19
      '
      Me.Label19.Height = 0.2083333!
      Me.Label19.HyperLink = Nothing
      Me.Label19.Left = 4.59375!
      Me.Label19.Name = "Label19"
      Me.Label19.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
      Me.Label19.Tag = ""
      Me.Label19.Text = "El cuidado de niños ha sido aprobado para:"
      Me.Label19.Top = 2.041667!
      Me.Label19.Width = 3.375!
      '
      'TextBox13
      '
      Me.TextBox13.DataField = "ProviderType"
      Me.TextBox13.Height = 0.1666667!
      Me.TextBox13.Left = 5.635417!
      Me.TextBox13.Name = "TextBox13"
      Me.TextBox13.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: " &
    "nowrap; ddo-wrap-mode: nowrap"
      Me.TextBox13.Tag = ""
      Me.TextBox13.Text = "ProviderType"
      Me.TextBox13.Top = 1.541667!
      Me.TextBox13.Width = 2.375!
      '
      'Label20
      '
      Me.Label20.Height = 0.15625!
      Me.Label20.HyperLink = Nothing
      Me.Label20.Left = 4.635417!
      Me.Label20.Name = "Label20"
      Me.Label20.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right"
      Me.Label20.Tag = ""
      Me.Label20.Text = "Tipo de Proveedor:"
      Me.Label20.Top = 1.541667!
      Me.Label20.Width = 0.9583333!
      '
      'Label21
      '
      Me.Label21.Height = 0.1666667!
      Me.Label21.HyperLink = Nothing
      Me.Label21.Left = 0.05208318!
      Me.Label21.Name = "Label21"
      Me.Label21.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: bold; text-align: left"
      Me.Label21.Tag = ""
      Me.Label21.Text = "TC:"
      Me.Label21.Top = 3.875!
      Me.Label21.Width = 0.2916667!
      '
      'Label22
      '
      Me.Label22.Height = 0.1666667!
      Me.Label22.HyperLink = Nothing
      Me.Label22.Left = 1.260417!
      Me.Label22.Name = "Label22"
      Me.Label22.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: bold; text-align: left"
      Me.Label22.Tag = ""
      Me.Label22.Text = "TP:"
      Me.Label22.Top = 3.875!
      Me.Label22.Width = 0.25!
      '
      'Label23
      '
      Me.Label23.Height = 0.1666667!
      Me.Label23.HyperLink = Nothing
      Me.Label23.Left = 2.46875!
      Me.Label23.Name = "Label23"
      Me.Label23.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: bold; text-align: left"
      Me.Label23.Tag = ""
      Me.Label23.Text = "TC:"
      Me.Label23.Top = 3.875!
      Me.Label23.Width = 0.2916667!
      '
      'Label24
      '
      Me.Label24.Height = 0.1666667!
      Me.Label24.HyperLink = Nothing
      Me.Label24.Left = 3.677083!
      Me.Label24.Name = "Label24"
      Me.Label24.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: bold; text-align: left"
      Me.Label24.Tag = ""
      Me.Label24.Text = "TP:"
      Me.Label24.Top = 3.875!
      Me.Label24.Width = 0.25!
      '
      'Line6
      '
      Me.Line6.Height = 0.0!
      Me.Line6.Left = 0.01041651!
      Me.Line6.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
      Me.Line6.LineWeight = 2.0!
      Me.Line6.Name = "Line6"
      Me.Line6.Tag = ""
      Me.Line6.Top = 4.041667!
      Me.Line6.Width = 2.1875!
      Me.Line6.X1 = 0.01041651!
      Me.Line6.X2 = 2.197917!
      Me.Line6.Y1 = 4.041667!
      Me.Line6.Y2 = 4.041667!
      '
      'Line7
      '
      Me.Line7.Height = 0.0!
      Me.Line7.Left = 2.416667!
      Me.Line7.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
      Me.Line7.LineWeight = 2.0!
      Me.Line7.Name = "Line7"
      Me.Line7.Tag = ""
      Me.Line7.Top = 4.041667!
      Me.Line7.Width = 2.197916!
      Me.Line7.X1 = 2.416667!
      Me.Line7.X2 = 4.614583!
      Me.Line7.Y1 = 4.041667!
      Me.Line7.Y2 = 4.041667!
      '
      'lblFixedFees
      '
      Me.lblFixedFees.DataField = ""
      Me.lblFixedFees.Height = 0.2083333!
      Me.lblFixedFees.HyperLink = Nothing
      Me.lblFixedFees.Left = 4.84375!
      Me.lblFixedFees.Name = "lblFixedFees"
      Me.lblFixedFees.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold; " &
    "text-align: left"
      Me.lblFixedFees.Tag = ""
      Me.lblFixedFees.Text = "Rígidas Cuotas"
      Me.lblFixedFees.Top = 3.833333!
      Me.lblFixedFees.Width = 2.416667!
      '
      'lnFixedFee
      '
      Me.lnFixedFee.Height = 0.0!
      Me.lnFixedFee.Left = 4.802083!
      Me.lnFixedFee.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
      Me.lnFixedFee.LineWeight = 2.0!
      Me.lnFixedFee.Name = "lnFixedFee"
      Me.lnFixedFee.Tag = ""
      Me.lnFixedFee.Top = 4.041667!
      Me.lnFixedFee.Width = 3.177084!
      Me.lnFixedFee.X1 = 4.802083!
      Me.lnFixedFee.X2 = 7.979167!
      Me.lnFixedFee.Y1 = 4.041667!
      Me.lnFixedFee.Y2 = 4.041667!
      '
      'Label26
      '
      Me.Label26.Height = 0.1875!
      Me.Label26.HyperLink = Nothing
      Me.Label26.Left = 0.05208318!
      Me.Label26.Name = "Label26"
      Me.Label26.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold; " &
    "text-align: left"
      Me.Label26.Tag = ""
      Me.Label26.Text = "Horario Regular Pago @"
      Me.Label26.Top = 3.645833!
      Me.Label26.Width = 1.625!
      '
      'Label27
      '
      Me.Label27.Height = 0.1875!
      Me.Label27.HyperLink = Nothing
      Me.Label27.Left = 2.46875!
      Me.Label27.Name = "Label27"
      Me.Label27.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold; " &
    "text-align: left"
      Me.Label27.Tag = ""
      Me.Label27.Text = "Horario de Vac. Pago @"
      Me.Label27.Top = 3.645833!
      Me.Label27.Width = 1.708333!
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
      Me.txtNoFixedFees_Header.Left = 3.177083!
      Me.txtNoFixedFees_Header.Name = "txtNoFixedFees_Header"
      Me.txtNoFixedFees_Header.Style = "background-color: #80FFFF; color: Black; font-size: 8pt; font-weight: bold; text" &
    "-align: left"
      Me.txtNoFixedFees_Header.SummaryGroup = ""
      Me.txtNoFixedFees_Header.Tag = ""
      Me.txtNoFixedFees_Header.Text = "NoFixedFees"
      Me.txtNoFixedFees_Header.Top = 2.125!
      Me.txtNoFixedFees_Header.Visible = False
      Me.txtNoFixedFees_Header.Width = 1.0!
      '
      'TextBox15
      '
      Me.TextBox15.DataField = "ContractingTech"
      Me.TextBox15.Height = 0.1666667!
      Me.TextBox15.Left = 6.302083!
      Me.TextBox15.Name = "TextBox15"
      Me.TextBox15.Style = "color: Black; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap" &
    "-mode: nowrap"
      Me.TextBox15.Tag = ""
      Me.TextBox15.Text = "ContractingTech"
      Me.TextBox15.Top = 1.791667!
      Me.TextBox15.Width = 1.666667!
      '
      'Label28
      '
      Me.Label28.Height = 0.1875!
      Me.Label28.HyperLink = Nothing
      Me.Label28.Left = 4.59375!
      Me.Label28.Name = "Label28"
      Me.Label28.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
      Me.Label28.Tag = ""
      Me.Label28.Text = "Especialista de Autorización:"
      Me.Label28.Top = 1.791667!
      Me.Label28.Width = 1.666667!
      '
      'TextBox16
      '
      Me.TextBox16.DataField = "ScheduleID"
      Me.TextBox16.Height = 0.1666667!
      Me.TextBox16.Left = 7.510417!
      Me.TextBox16.Name = "TextBox16"
      Me.TextBox16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
      Me.TextBox16.Tag = ""
      Me.TextBox16.Text = "ScheduleID"
      Me.TextBox16.Top = 1.333333!
      Me.TextBox16.Width = 0.4583333!
      '
      'Label29
      '
      Me.Label29.Height = 0.1666667!
      Me.Label29.HyperLink = Nothing
      Me.Label29.Left = 7.09375!
      Me.Label29.Name = "Label29"
      Me.Label29.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right"
      Me.Label29.Tag = ""
      Me.Label29.Text = "Sch ID:"
      Me.Label29.Top = 1.333333!
      Me.Label29.Width = 0.4166667!
      '
      'TextBox17
      '
      Me.TextBox17.DataField = "ProviderID"
      Me.TextBox17.Height = 0.1666667!
      Me.TextBox17.Left = 6.677083!
      Me.TextBox17.Name = "TextBox17"
      Me.TextBox17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
      Me.TextBox17.Tag = ""
      Me.TextBox17.Text = "ProviderID"
      Me.TextBox17.Top = 1.333333!
      Me.TextBox17.Width = 0.375!
      '
      'Label30
      '
      Me.Label30.Height = 0.1666667!
      Me.Label30.HyperLink = Nothing
      Me.Label30.Left = 6.260417!
      Me.Label30.Name = "Label30"
      Me.Label30.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right"
      Me.Label30.Tag = ""
      Me.Label30.Text = "Pro ID:"
      Me.Label30.Top = 1.333333!
      Me.Label30.Width = 0.4166667!
      '
      'TextBox18
      '
      Me.TextBox18.DataField = "FamilyID"
      Me.TextBox18.Height = 0.1666667!
      Me.TextBox18.Left = 5.59375!
      Me.TextBox18.Name = "TextBox18"
      Me.TextBox18.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
      Me.TextBox18.Tag = ""
      Me.TextBox18.Text = "FamilyID"
      Me.TextBox18.Top = 1.333333!
      Me.TextBox18.Width = 0.625!
      '
      'Label31
      '
      Me.Label31.Height = 0.1666667!
      Me.Label31.HyperLink = Nothing
      Me.Label31.Left = 5.093417!
      Me.Label31.Name = "Label31"
      Me.Label31.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right"
      Me.Label31.Tag = ""
      Me.Label31.Text = "Fam ID:"
      Me.Label31.Top = 1.333333!
      Me.Label31.Width = 0.4586663!
      '
      'TextBox19
      '
      Me.TextBox19.DataField = "ChildID"
      Me.TextBox19.Height = 0.1666667!
      Me.TextBox19.Left = 4.46875!
      Me.TextBox19.Name = "TextBox19"
      Me.TextBox19.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
      Me.TextBox19.Tag = ""
      Me.TextBox19.Text = "ChildID"
      Me.TextBox19.Top = 1.333333!
      Me.TextBox19.Width = 0.625!
      '
      'Label32
      '
      Me.Label32.Height = 0.1666667!
      Me.Label32.HyperLink = Nothing
      Me.Label32.Left = 4.010417!
      Me.Label32.Name = "Label32"
      Me.Label32.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: right"
      Me.Label32.Tag = ""
      Me.Label32.Text = "Chi ID:"
      Me.Label32.Top = 1.333333!
      Me.Label32.Width = 0.4166667!
      '
      'TextBox20
      '
      Me.TextBox20.DataField = "SecondaryFamilyName"
      Me.TextBox20.Height = 0.1666667!
      Me.TextBox20.Left = 5.635417!
      Me.TextBox20.Name = "TextBox20"
      Me.TextBox20.Style = "color: Black; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap" &
    "-mode: nowrap"
      Me.TextBox20.Tag = ""
      Me.TextBox20.Text = "SecondaryFamilyName"
      Me.TextBox20.Top = 2.791667!
      Me.TextBox20.Width = 2.333333!
      '
      'Label33
      '
      Me.Label33.Height = 0.1875!
      Me.Label33.HyperLink = Nothing
      Me.Label33.Left = 4.59375!
      Me.Label33.Name = "Label33"
      Me.Label33.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold; " &
    "text-align: left"
      Me.Label33.Tag = ""
      Me.Label33.Text = "Padre B:"
      Me.Label33.Top = 2.791667!
      Me.Label33.Width = 1.0!
      '
      'TextBox21
      '
      Me.TextBox21.DataField = "LogoFile"
      Me.TextBox21.Height = 0.2083333!
      Me.TextBox21.Left = 5.052083!
      Me.TextBox21.Name = "TextBox21"
      Me.TextBox21.Style = "background-color: Navy; color: Yellow; font-size: 8pt; font-weight: bold; text-ali" &
    "gn: left"
      Me.TextBox21.Tag = ""
      Me.TextBox21.Text = "LogoFile"
      Me.TextBox21.Top = 0.25!
      Me.TextBox21.Visible = False
      Me.TextBox21.Width = 0.7083333!
      '
      'Line9
      '
      Me.Line9.Height = 0.0!
      Me.Line9.Left = 0.02633333!
      Me.Line9.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
      Me.Line9.LineWeight = 2.0!
      Me.Line9.Name = "Line9"
      Me.Line9.Tag = ""
      Me.Line9.Top = 4.23!
      Me.Line9.Width = 2.187501!
      Me.Line9.X1 = 0.02633333!
      Me.Line9.X2 = 2.213834!
      Me.Line9.Y1 = 4.23!
      Me.Line9.Y2 = 4.23!
      '
      'Line10
      '
      Me.Line10.Height = 0.0!
      Me.Line10.Left = 2.432584!
      Me.Line10.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
      Me.Line10.LineWeight = 2.0!
      Me.Line10.Name = "Line10"
      Me.Line10.Tag = ""
      Me.Line10.Top = 4.23!
      Me.Line10.Width = 2.197916!
      Me.Line10.X1 = 2.432584!
      Me.Line10.X2 = 4.6305!
      Me.Line10.Y1 = 4.23!
      Me.Line10.Y2 = 4.23!
      '
      'lnFixedFee_2
      '
      Me.lnFixedFee_2.Height = 0.0!
      Me.lnFixedFee_2.Left = 4.818!
      Me.lnFixedFee_2.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
      Me.lnFixedFee_2.LineWeight = 2.0!
      Me.lnFixedFee_2.Name = "lnFixedFee_2"
      Me.lnFixedFee_2.Tag = ""
      Me.lnFixedFee_2.Top = 4.23!
      Me.lnFixedFee_2.Width = 3.177083!
      Me.lnFixedFee_2.X1 = 4.818!
      Me.lnFixedFee_2.X2 = 7.995083!
      Me.lnFixedFee_2.Y1 = 4.23!
      Me.lnFixedFee_2.Y2 = 4.23!
      '
      'LogoImage
      '
      Me.LogoImage.Height = 1.25!
      Me.LogoImage.HyperLink = Nothing
      Me.LogoImage.ImageData = Nothing
      Me.LogoImage.Left = 0.0!
      Me.LogoImage.Name = "LogoImage"
      Me.LogoImage.Top = 0.0!
      Me.LogoImage.Width = 2.927!
      '
      'GroupFooter1
      '
      Me.GroupFooter1.Height = 0.0!
      Me.GroupFooter1.Name = "GroupFooter1"
      Me.GroupFooter1.PrintAtBottom = True
      '
      'CertificateReport_TALREVAN_Spanish
      '
      Me.MasterReport = False
      OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\fileserver.example\Users\reportuser\TimeShtBatch.mdb"
      OleDBDataSource1.SQL = "Select * From [qrptCertificate_ELRATIA_All]"
      Me.DataSource = OleDBDataSource1
      Me.PageSettings.Margins.Bottom = 0.25!
      Me.PageSettings.Margins.Left = 0.25!
      Me.PageSettings.Margins.Right = 0.25!
      Me.PageSettings.Margins.Top = 0.25!
      Me.PageSettings.PaperHeight = 11.0!
      Me.PageSettings.PaperWidth = 8.5!
      Me.PrintWidth = 8.020833!
      Me.Script = resources.GetString("$this.Script")
      Me.Sections.Add(Me.PageHeader)
      Me.Sections.Add(Me.GroupHeader5)
      Me.Sections.Add(Me.GroupHeader1)
      Me.Sections.Add(Me.GroupHeader2)
      Me.Sections.Add(Me.GroupHeader3)
      Me.Sections.Add(Me.GroupHeader4)
      Me.Sections.Add(Me.Detail)
      Me.Sections.Add(Me.TotalHoursFooter)
      Me.Sections.Add(Me.OtherRatesFooter)
      Me.Sections.Add(Me.RMRFooter)
      Me.Sections.Add(Me.NotesFooter)
      Me.Sections.Add(Me.GroupFooter1)
      Me.Sections.Add(Me.PageFooter)
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" &
            ": 10pt; color: Black; text-align: left; vertical-align: top; ddo-char-set: 1", "Normal"))
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 16pt; font-style: normal; font-weight: bold", "Heading1", "Norma" &
            "l"))
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-style: italic; font-weight: bold", "Heading2", "Norma" &
            "l"))
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 13pt; font-style: normal; font-weight: bold", "Heading3", "Norma" &
            "l"))
      CType(Me.txtFeeAmount, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtFeeDate, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtFeeDescription, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtFixedFeeType, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtVacationStopTime, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtVacationStartTime, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtRegularStopTime, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtRegularStartTime, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtRegularWeekDay, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtVacationWeekDay, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtCreationDate, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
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
      CType(Me.txtFooterAgency5_Location, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtFooterAgency5_Telephone, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtFooterAgency5_Address, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtFooterAgency6_Location, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtFooterAgency6_Telephone, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtFooterAgency6_Address, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtNotes, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label234, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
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
      CType(Me.lblFixedFeeTotal, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.lblFixedFeeType, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.lblFixedFeeDescription, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.lblFixedFeeDate, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.lblFixedFeeAmount, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.lblFixedFees, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtNoFixedFees_Header, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class

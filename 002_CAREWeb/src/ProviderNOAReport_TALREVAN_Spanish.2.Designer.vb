Partial Public Class ProviderNOAReport_TALREVAN_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport
    
    Private WithEvents lnDayTime As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lnVDayTime As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lnFixedFeeLabels As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label142 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ScheduleStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtScheduleID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label115 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label141 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label121 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label148 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label151 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtVacRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFTRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblFT As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPTRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblPT As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtVacRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblVFT As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtVacPTRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblVPT As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lnRates As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lnVRates As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblStartTime As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblStopTime As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDayOfWeek As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblVStartTime As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblVStopTime As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblVDayOfWeek As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFixedFees As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lnFixedFees As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblFixedFeeDescription As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFixedFeeDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFixedFeeType As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFixedFeeAmount As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblRegularSchedule As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblVacationSchedule As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label233 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtNoFixedFees_Header As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtContractingTech As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label242 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSecondaryFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label244 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtRegularStartTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegularWeekDay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegularStopTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacationStartTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacationWeekDay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacationStopTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFeeDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFeeDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalAmount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFixedFeeType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents NotesHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents NotesFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtNotes As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label234 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line235 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents OtherRateHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents OtherRateFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderNOAReport_OtherRates As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label225 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line226 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label227 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label228 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label229 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line230 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label232 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TotalHoursHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TotalHoursFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents lnFeeTotal As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line185 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtNoFixedFees_Footer As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegWeeklyHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label172 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtVacWeeklyHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label174 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFeeTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblFeeTotal As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line182 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents NOAPageHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents txtRegRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblRegularRates As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblVacationRates As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lnFixedFee_2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents NOAPageFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label107 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCreationDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label168 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label169 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label238 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line239 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line240 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtPrintDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency2_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FooterAgency5_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FooterAgency5_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FooterAgency5_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FooterAgency6_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FooterAgency6_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FooterAgency6_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Private Sub InitializeComponent()
        Dim strSql As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProviderNOAReport_TALREVAN_Spanish))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lnDayTime = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lnVDayTime = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lnFixedFeeLabels = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label142 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ScheduleStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtScheduleID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label115 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label141 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label121 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label148 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label151 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.lblVacationSchedule = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label233 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNoFixedFees_Header = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtContractingTech = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label242 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSecondaryFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label244 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.NotesHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.NotesFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtNotes = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label234 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line235 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.OtherRateHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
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
        Me.TotalHoursHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TotalHoursFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.lnFeeTotal = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line185 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtNoFixedFees_Footer = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegWeeklyHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label172 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtVacWeeklyHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label174 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFeeTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFeeTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line182 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.NOAPageHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtRegRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblRegularRates = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVacationRates = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lnFixedFee_2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.NOAPageFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label107 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCreationDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label168 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label169 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label238 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line239 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line240 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtPrintDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency2_Telephone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FooterAgency5_Location = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FooterAgency5_Telephone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FooterAgency5_Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FooterAgency6_Location = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FooterAgency6_Telephone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FooterAgency6_Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label71,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ChildName,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label142,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ScheduleStart,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtScheduleID,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label115,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ProviderName,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Address,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtCityStateZip,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFamilyName,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label141,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtProviderID,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label121,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFamilyID,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label74,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtChildID,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label119,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label68,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label148,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtProviderType,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label151,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtVacRateType,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFTRate,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblFT,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtPTRate,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblPT,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtVacRate,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblVFT,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtVacPTRate,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblVPT,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblStartTime,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblStopTime,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblDayOfWeek,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblVStartTime,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblVStopTime,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblVDayOfWeek,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblFixedFees,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblFixedFeeDescription,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblFixedFeeDate,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblFixedFeeType,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblFixedFeeAmount,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblRegularSchedule,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblVacationSchedule,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label233,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtNoFixedFees_Header,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtContractingTech,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label242,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtSecondaryFamilyName,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label244,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRegularStartTime,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRegularWeekDay,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRegularStopTime,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtVacationStartTime,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtVacationWeekDay,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtVacationStopTime,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFeeDate,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFeeDescription,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTotalAmount,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFixedFeeType,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtNotes,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label234,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label225,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label227,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label228,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label229,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label231,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label232,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtNoFixedFees_Footer,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRegWeeklyHours,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label172,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtVacWeeklyHours,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label174,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFeeTotal,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblFeeTotal,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRegRateType,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblRegularRates,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblVacationRates,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.LogoImage,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label107,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtCreationDate,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label86,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtEffectiveDate,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label168,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label169,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label238,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtPrintDate,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFooterAgency2_Telephone,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.FooterAgency5_Location,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.FooterAgency5_Telephone,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.FooterAgency5_Address,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.FooterAgency6_Location,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.FooterAgency6_Telephone,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.FooterAgency6_Address,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lnDayTime, Me.lnVDayTime, Me.lnFixedFeeLabels})
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'lnDayTime
        '
        Me.lnDayTime.Height = 0!
        Me.lnDayTime.Left = 0.04166667!
        Me.lnDayTime.LineColor = System.Drawing.Color.Navy
        Me.lnDayTime.LineWeight = 0!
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
        Me.lnVDayTime.Height = 0!
        Me.lnVDayTime.Left = 2.458333!
        Me.lnVDayTime.LineColor = System.Drawing.Color.Navy
        Me.lnVDayTime.LineWeight = 0!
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
        Me.lnFixedFeeLabels.Height = 0!
        Me.lnFixedFeeLabels.Left = 4.84375!
        Me.lnFixedFeeLabels.LineColor = System.Drawing.Color.Navy
        Me.lnFixedFeeLabels.LineWeight = 0!
        Me.lnFixedFeeLabels.Name = "lnFixedFeeLabels"
        Me.lnFixedFeeLabels.Tag = ""
        Me.lnFixedFeeLabels.Top = 4.25!
        Me.lnFixedFeeLabels.Width = 3.135417!
        Me.lnFixedFeeLabels.X1 = 4.84375!
        Me.lnFixedFeeLabels.X2 = 7.979167!
        Me.lnFixedFeeLabels.Y1 = 4.25!
        Me.lnFixedFeeLabels.Y2 = 4.25!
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
        Me.Label71.Text = "Comenzando el:"
        Me.Label71.Top = 2.927!
        Me.Label71.Width = 0.9996672!
        '
        'Label8
        '
        Me.Label8.Height = 0.3541667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "background-color: White; color: Navy; font-family: Times New Roman; font-size: 2" &
    "0pt; font-style: italic; font-weight: bold; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Notificación al Proveedor"
        Me.Label8.Top = 1.541583!
        Me.Label8.Width = 3.25!
        '
        'Line11
        '
        Me.Line11.Height = 0!
        Me.Line11.Left = 0!
        Me.Line11.LineColor = System.Drawing.Color.Silver
        Me.Line11.LineWeight = 2!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 1.177!
        Me.Line11.Width = 7.979167!
        Me.Line11.X1 = 0!
        Me.Line11.X2 = 7.979167!
        Me.Line11.Y1 = 1.177!
        Me.Line11.Y2 = 1.177!
        '
        'ChildName
        '
        Me.ChildName.DataField = "ChildName"
        Me.ChildName.Height = 0.1666667!
        Me.ChildName.Left = 5.542!
        Me.ChildName.Name = "ChildName"
        Me.ChildName.Style = "color: Black; font-weight: bold; text-align: left; white-space: nowrap; ddo-char-" &
    "set: 1"
        Me.ChildName.Tag = ""
        Me.ChildName.Text = "ChildName"
        Me.ChildName.Top = 2.177333!
        Me.ChildName.Width = 2.333333!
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
        Me.Label142.Text = "Niño:"
        Me.Label142.Top = 2.177!
        Me.Label142.Width = 0.875!
        '
        'ScheduleStart
        '
        Me.ScheduleStart.DataField = "StartDate"
        Me.ScheduleStart.Height = 0.1666667!
        Me.ScheduleStart.Left = 5.583!
        Me.ScheduleStart.Name = "ScheduleStart"
        Me.ScheduleStart.OutputFormat = resources.GetString("ScheduleStart.OutputFormat")
        Me.ScheduleStart.Style = "color: Black; font-weight: normal; text-align: left; white-space: nowrap; ddo-ch" &
    "ar-set: 1"
        Me.ScheduleStart.Tag = ""
        Me.ScheduleStart.Text = "StartDate"
        Me.ScheduleStart.Top = 2.927333!
        Me.ScheduleStart.Width = 0.9166667!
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
        Me.txtScheduleID.Top = 1.260333!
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
        Me.Label115.Top = 1.260333!
        Me.Label115.Width = 0.4166667!
        '
        'ProviderName
        '
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.15625!
        Me.ProviderName.Left = 0.08333334!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1"
        Me.ProviderName.Tag = ""
        Me.ProviderName.Text = "ProviderName"
        Me.ProviderName.Top = 2.093666!
        Me.ProviderName.Width = 2.833333!
        '
        'Address
        '
        Me.Address.DataField = "ProviderAddress"
        Me.Address.Height = 0.1666667!
        Me.Address.Left = 0.08333334!
        Me.Address.Name = "Address"
        Me.Address.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1"
        Me.Address.Tag = ""
        Me.Address.Text = "ProviderAddress"
        Me.Address.Top = 2.302!
        Me.Address.Width = 2.833333!
        '
        'txtCityStateZip
        '
        Me.txtCityStateZip.DataField = "ProviderCityStateZip"
        Me.txtCityStateZip.Height = 0.1666667!
        Me.txtCityStateZip.Left = 0.08333334!
        Me.txtCityStateZip.Name = "txtCityStateZip"
        Me.txtCityStateZip.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.txtCityStateZip.Tag = ""
        Me.txtCityStateZip.Text = "ProviderCityStateZip"
        Me.txtCityStateZip.Top = 2.510333!
        Me.txtCityStateZip.Width = 2.833333!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 5.583!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "color: Black; font-weight: normal; text-align: left; white-space: nowrap; ddo-ch" &
    "ar-set: 1"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 2.427333!
        Me.txtFamilyName.Width = 2.333333!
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
        Me.Label141.Text = "Padre A:"
        Me.Label141.Top = 2.427!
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
        Me.txtProviderID.Top = 1.260333!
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
        Me.Label121.Top = 1.260333!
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
        Me.txtFamilyID.Top = 1.260333!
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
        Me.Label74.Top = 1.260333!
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
        Me.txtChildID.Top = 1.260333!
        Me.txtChildID.Width = 0.625!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right; ddo-char-set: 1"
        Me.Label119.Tag = ""
        Me.Label119.Text = "Chi ID:"
        Me.Label119.Top = 1.260333!
        Me.Label119.Width = 0.4166667!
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
        Me.Label68.Top = 1.927!
        Me.Label68.Width = 3.176667!
        '
        'Label148
        '
        Me.Label148.Height = 0.3645833!
        Me.Label148.HyperLink = Nothing
        Me.Label148.Left = 0.08333334!
        Me.Label148.Name = "Label148"
        Me.Label148.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    "; ddo-char-set: 1"
        Me.Label148.Tag = ""
        Me.Label148.Text = "Al aceptar esta notificación, el proveedor certifica que la cuota dada en acuerdo," &
    " no excede la cuota que usted cobraría a familias no subsidiadas por el mismo ho" &
    "rario de cuidado."
        Me.Label148.Top = 3.135333!
        Me.Label148.Width = 7.875!
        '
        'txtProviderType
        '
        Me.txtProviderType.DataField = "ProviderType"
        Me.txtProviderType.Height = 0.1666667!
        Me.txtProviderType.Left = 5.583!
        Me.txtProviderType.Name = "txtProviderType"
        Me.txtProviderType.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.txtProviderType.Tag = ""
        Me.txtProviderType.Text = "ProviderType"
        Me.txtProviderType.Top = 1.510333!
        Me.txtProviderType.Width = 2.375333!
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
        Me.Label151.Text = "Tipo de Proveedor:"
        Me.Label151.Top = 1.510333!
        Me.Label151.Width = 0.9586673!
        '
        'txtVacRateType
        '
        Me.txtVacRateType.DataField = "VacRateType"
        Me.txtVacRateType.Height = 0.1666667!
        Me.txtVacRateType.Left = 4.166667!
        Me.txtVacRateType.Name = "txtVacRateType"
        Me.txtVacRateType.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.txtVacRateType.Tag = ""
        Me.txtVacRateType.Text = "VacRateType"
        Me.txtVacRateType.Top = 3.552!
        Me.txtVacRateType.Width = 0.6663332!
        '
        'txtFTRate
        '
        Me.txtFTRate.DataField = "RegFullTimeRate"
        Me.txtFTRate.Height = 0.1666667!
        Me.txtFTRate.Left = 0.375!
        Me.txtFTRate.Name = "txtFTRate"
        Me.txtFTRate.OutputFormat = resources.GetString("txtFTRate.OutputFormat")
        Me.txtFTRate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
        Me.txtFTRate.Tag = ""
        Me.txtFTRate.Text = "RegFullTimeRate"
        Me.txtFTRate.Top = 3.760333!
        Me.txtFTRate.Width = 0.5416667!
        '
        'lblFT
        '
        Me.lblFT.Height = 0.1666667!
        Me.lblFT.HyperLink = Nothing
        Me.lblFT.Left = 0.04166667!
        Me.lblFT.Name = "lblFT"
        Me.lblFT.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: bold; text-align: left"
        Me.lblFT.Tag = ""
        Me.lblFT.Text = "TC:"
        Me.lblFT.Top = 3.760333!
        Me.lblFT.Width = 0.2916667!
        '
        'txtPTRate
        '
        Me.txtPTRate.DataField = "RegPartTimeRate"
        Me.txtPTRate.Height = 0.1666667!
        Me.txtPTRate.Left = 1.541667!
        Me.txtPTRate.Name = "txtPTRate"
        Me.txtPTRate.OutputFormat = resources.GetString("txtPTRate.OutputFormat")
        Me.txtPTRate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
        Me.txtPTRate.Tag = ""
        Me.txtPTRate.Text = "RegPartTimeRate"
        Me.txtPTRate.Top = 3.760333!
        Me.txtPTRate.Width = 0.5416667!
        '
        'lblPT
        '
        Me.lblPT.Height = 0.1666667!
        Me.lblPT.HyperLink = Nothing
        Me.lblPT.Left = 1.25!
        Me.lblPT.Name = "lblPT"
        Me.lblPT.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: bold; text-align: left"
        Me.lblPT.Tag = ""
        Me.lblPT.Text = "TP:"
        Me.lblPT.Top = 3.760333!
        Me.lblPT.Width = 0.25!
        '
        'txtVacRate
        '
        Me.txtVacRate.DataField = "VacFullTimeRate"
        Me.txtVacRate.Height = 0.1666667!
        Me.txtVacRate.Left = 2.75!
        Me.txtVacRate.Name = "txtVacRate"
        Me.txtVacRate.OutputFormat = resources.GetString("txtVacRate.OutputFormat")
        Me.txtVacRate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
        Me.txtVacRate.Tag = ""
        Me.txtVacRate.Text = "VacFullTimeRate"
        Me.txtVacRate.Top = 3.760333!
        Me.txtVacRate.Width = 0.5409722!
        '
        'lblVFT
        '
        Me.lblVFT.Height = 0.1666667!
        Me.lblVFT.HyperLink = Nothing
        Me.lblVFT.Left = 2.458333!
        Me.lblVFT.Name = "lblVFT"
        Me.lblVFT.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: bold; text-align: left"
        Me.lblVFT.Tag = ""
        Me.lblVFT.Text = "TC:"
        Me.lblVFT.Top = 3.760333!
        Me.lblVFT.Width = 0.2916667!
        '
        'txtVacPTRate
        '
        Me.txtVacPTRate.DataField = "VacPartTimeRate"
        Me.txtVacPTRate.Height = 0.1666667!
        Me.txtVacPTRate.Left = 3.958333!
        Me.txtVacPTRate.Name = "txtVacPTRate"
        Me.txtVacPTRate.OutputFormat = resources.GetString("txtVacPTRate.OutputFormat")
        Me.txtVacPTRate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
        Me.txtVacPTRate.Tag = ""
        Me.txtVacPTRate.Text = "VacPartTimeRate"
        Me.txtVacPTRate.Top = 3.760333!
        Me.txtVacPTRate.Width = 0.5409722!
        '
        'lblVPT
        '
        Me.lblVPT.Height = 0.1666667!
        Me.lblVPT.HyperLink = Nothing
        Me.lblVPT.Left = 3.666667!
        Me.lblVPT.Name = "lblVPT"
        Me.lblVPT.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: bold; text-align: left"
        Me.lblVPT.Tag = ""
        Me.lblVPT.Text = "TP:"
        Me.lblVPT.Top = 3.760333!
        Me.lblVPT.Width = 0.25!
        '
        'lnRates
        '
        Me.lnRates.Height = 0!
        Me.lnRates.Left = 0!
        Me.lnRates.LineColor = System.Drawing.Color.FromArgb(CType(CType(51,Byte),Integer), CType(CType(51,Byte),Integer), CType(CType(153,Byte),Integer))
        Me.lnRates.LineWeight = 2!
        Me.lnRates.Name = "lnRates"
        Me.lnRates.Tag = ""
        Me.lnRates.Top = 3.927!
        Me.lnRates.Width = 2.1875!
        Me.lnRates.X1 = 0!
        Me.lnRates.X2 = 2.1875!
        Me.lnRates.Y1 = 3.927!
        Me.lnRates.Y2 = 3.927!
        '
        'lnVRates
        '
        Me.lnVRates.Height = 0!
        Me.lnVRates.Left = 2.40625!
        Me.lnVRates.LineColor = System.Drawing.Color.FromArgb(CType(CType(51,Byte),Integer), CType(CType(51,Byte),Integer), CType(CType(153,Byte),Integer))
        Me.lnVRates.LineWeight = 2!
        Me.lnVRates.Name = "lnVRates"
        Me.lnVRates.Tag = ""
        Me.lnVRates.Top = 3.927!
        Me.lnVRates.Width = 2.197917!
        Me.lnVRates.X1 = 2.40625!
        Me.lnVRates.X2 = 4.604167!
        Me.lnVRates.Y1 = 3.927!
        Me.lnVRates.Y2 = 3.927!
        '
        'lblStartTime
        '
        Me.lblStartTime.Height = 0.15625!
        Me.lblStartTime.HyperLink = Nothing
        Me.lblStartTime.Left = 0.875!
        Me.lblStartTime.Name = "lblStartTime"
        Me.lblStartTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-s" &
    "et: 1"
        Me.lblStartTime.Tag = ""
        Me.lblStartTime.Text = "Entrada"
        Me.lblStartTime.Top = 3.968666!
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
        Me.lblStopTime.Text = "Salida"
        Me.lblStopTime.Top = 3.968666!
        Me.lblStopTime.Width = 0.6666667!
        '
        'lblDayOfWeek
        '
        Me.lblDayOfWeek.Height = 0.15625!
        Me.lblDayOfWeek.HyperLink = Nothing
        Me.lblDayOfWeek.Left = 0.04166667!
        Me.lblDayOfWeek.Name = "lblDayOfWeek"
        Me.lblDayOfWeek.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.lblDayOfWeek.Tag = ""
        Me.lblDayOfWeek.Text = "Día de la Semana"
        Me.lblDayOfWeek.Top = 3.968666!
        Me.lblDayOfWeek.Width = 0.9383333!
        '
        'lblVStartTime
        '
        Me.lblVStartTime.Height = 0.15625!
        Me.lblVStartTime.HyperLink = Nothing
        Me.lblVStartTime.Left = 3.291667!
        Me.lblVStartTime.Name = "lblVStartTime"
        Me.lblVStartTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-s" &
    "et: 1"
        Me.lblVStartTime.Tag = ""
        Me.lblVStartTime.Text = "Entrada"
        Me.lblVStartTime.Top = 3.968666!
        Me.lblVStartTime.Width = 0.6354167!
        '
        'lblVStopTime
        '
        Me.lblVStopTime.Height = 0.15625!
        Me.lblVStopTime.HyperLink = Nothing
        Me.lblVStopTime.Left = 3.916667!
        Me.lblVStopTime.Name = "lblVStopTime"
        Me.lblVStopTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-s" &
    "et: 1"
        Me.lblVStopTime.Tag = ""
        Me.lblVStopTime.Text = "Salida"
        Me.lblVStopTime.Top = 3.968666!
        Me.lblVStopTime.Width = 0.6666667!
        '
        'lblVDayOfWeek
        '
        Me.lblVDayOfWeek.Height = 0.15625!
        Me.lblVDayOfWeek.HyperLink = Nothing
        Me.lblVDayOfWeek.Left = 2.458333!
        Me.lblVDayOfWeek.Name = "lblVDayOfWeek"
        Me.lblVDayOfWeek.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.lblVDayOfWeek.Tag = ""
        Me.lblVDayOfWeek.Text = "Día de la Semana"
        Me.lblVDayOfWeek.Top = 3.968666!
        Me.lblVDayOfWeek.Width = 0.9383333!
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
        Me.lblFixedFees.Top = 3.718666!
        Me.lblFixedFees.Width = 2.416667!
        '
        'lnFixedFees
        '
        Me.lnFixedFees.Height = 0!
        Me.lnFixedFees.Left = 4.791667!
        Me.lnFixedFees.LineColor = System.Drawing.Color.FromArgb(CType(CType(51,Byte),Integer), CType(CType(51,Byte),Integer), CType(CType(153,Byte),Integer))
        Me.lnFixedFees.LineWeight = 2!
        Me.lnFixedFees.Name = "lnFixedFees"
        Me.lnFixedFees.Tag = ""
        Me.lnFixedFees.Top = 3.927!
        Me.lnFixedFees.Width = 3.177083!
        Me.lnFixedFees.X1 = 4.791667!
        Me.lnFixedFees.X2 = 7.96875!
        Me.lnFixedFees.Y1 = 3.927!
        Me.lnFixedFees.Y2 = 3.927!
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
        Me.lblFixedFeeDescription.Top = 3.968666!
        Me.lblFixedFeeDescription.Width = 1.25!
        '
        'lblFixedFeeDate
        '
        Me.lblFixedFeeDate.Height = 0.15625!
        Me.lblFixedFeeDate.HyperLink = Nothing
        Me.lblFixedFeeDate.Left = 6.708333!
        Me.lblFixedFeeDate.Name = "lblFixedFeeDate"
        Me.lblFixedFeeDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.lblFixedFeeDate.Tag = ""
        Me.lblFixedFeeDate.Text = "Fecha"
        Me.lblFixedFeeDate.Top = 3.968666!
        Me.lblFixedFeeDate.Width = 0.625!
        '
        'lblFixedFeeType
        '
        Me.lblFixedFeeType.Height = 0.15625!
        Me.lblFixedFeeType.HyperLink = Nothing
        Me.lblFixedFeeType.Left = 4.885417!
        Me.lblFixedFeeType.Name = "lblFixedFeeType"
        Me.lblFixedFeeType.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.lblFixedFeeType.Tag = ""
        Me.lblFixedFeeType.Text = "Tipo"
        Me.lblFixedFeeType.Top = 3.968666!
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
        Me.lblFixedFeeAmount.Top = 3.968666!
        Me.lblFixedFeeAmount.Width = 0.6666667!
        '
        'lblRegularSchedule
        '
        Me.lblRegularSchedule.Height = 0.1875!
        Me.lblRegularSchedule.HyperLink = Nothing
        Me.lblRegularSchedule.Left = 0.04166667!
        Me.lblRegularSchedule.Name = "lblRegularSchedule"
        Me.lblRegularSchedule.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold" &
    "; text-align: left"
        Me.lblRegularSchedule.Tag = ""
        Me.lblRegularSchedule.Text = "Horario Regular "
        Me.lblRegularSchedule.Top = 3.531166!
        Me.lblRegularSchedule.Width = 1.000333!
        '
        'lblVacationSchedule
        '
        Me.lblVacationSchedule.Height = 0.1875!
        Me.lblVacationSchedule.HyperLink = Nothing
        Me.lblVacationSchedule.Left = 2.458333!
        Me.lblVacationSchedule.Name = "lblVacationSchedule"
        Me.lblVacationSchedule.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold" &
    "; text-align: left"
        Me.lblVacationSchedule.Tag = ""
        Me.lblVacationSchedule.Text = "Horario de Vac. "
        Me.lblVacationSchedule.Top = 3.531166!
        Me.lblVacationSchedule.Width = 1.000667!
        '
        'Label233
        '
        Me.Label233.Height = 0.3541667!
        Me.Label233.HyperLink = Nothing
        Me.Label233.Left = 0!
        Me.Label233.Name = "Label233"
        Me.Label233.Style = "background-color: White; color: Navy; font-family: Times New Roman; font-size: 2" &
    "0pt; font-style: italic; font-weight: bold; text-align: left"
        Me.Label233.Tag = ""
        Me.Label233.Text = "Aprobación"
        Me.Label233.Top = 1.218666!
        Me.Label233.Width = 3.25!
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
        Me.txtNoFixedFees_Header.Left = 3.125!
        Me.txtNoFixedFees_Header.Name = "txtNoFixedFees_Header"
        Me.txtNoFixedFees_Header.Style = "background-color: #80FFFF; color: Black; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.txtNoFixedFees_Header.SummaryGroup = ""
        Me.txtNoFixedFees_Header.Tag = ""
        Me.txtNoFixedFees_Header.Text = "NoFixedFees"
        Me.txtNoFixedFees_Header.Top = 2.177!
        Me.txtNoFixedFees_Header.Visible = false
        Me.txtNoFixedFees_Header.Width = 1!
        '
        'txtContractingTech
        '
        Me.txtContractingTech.DataField = "ContractingTech"
        Me.txtContractingTech.Height = 0.1875!
        Me.txtContractingTech.Left = 6.625!
        Me.txtContractingTech.Name = "txtContractingTech"
        Me.txtContractingTech.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtContractingTech.Tag = ""
        Me.txtContractingTech.Text = "ContractingTech"
        Me.txtContractingTech.Top = 1.697833!
        Me.txtContractingTech.Width = 1.333333!
        '
        'Label242
        '
        Me.Label242.Height = 0.1770833!
        Me.Label242.HyperLink = Nothing
        Me.Label242.Left = 4.583333!
        Me.Label242.Name = "Label242"
        Me.Label242.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    "; ddo-char-set: 1"
        Me.Label242.Tag = ""
        Me.Label242.Text = "Especialista de Autorización:"
        Me.Label242.Top = 1.70825!
        Me.Label242.Width = 2!
        '
        'txtSecondaryFamilyName
        '
        Me.txtSecondaryFamilyName.DataField = "SecondaryFamilyName"
        Me.txtSecondaryFamilyName.Height = 0.1666667!
        Me.txtSecondaryFamilyName.Left = 5.583!
        Me.txtSecondaryFamilyName.Name = "txtSecondaryFamilyName"
        Me.txtSecondaryFamilyName.Style = "color: Black; font-weight: normal; text-align: left; white-space: nowrap; ddo-c" &
    "har-set: 1"
        Me.txtSecondaryFamilyName.Tag = ""
        Me.txtSecondaryFamilyName.Text = "SecondaryFamilyName"
        Me.txtSecondaryFamilyName.Top = 2.677333!
        Me.txtSecondaryFamilyName.Width = 2.333333!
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
        Me.Label244.Text = "Padre B:"
        Me.Label244.Top = 2.677!
        Me.Label244.Width = 0.875!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanShrink = true
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtRegularStartTime, Me.txtRegularWeekDay, Me.txtRegularStopTime, Me.txtVacationStartTime, Me.txtVacationWeekDay, Me.txtVacationStopTime, Me.txtFeeDate, Me.txtFeeDescription, Me.txtTotalAmount, Me.txtFixedFeeType})
        Me.Detail.Height = 0.1666667!
        Me.Detail.KeepTogether = true
        Me.Detail.Name = "Detail"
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
        Me.txtRegularWeekDay.Left = 0.04166667!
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
        'txtTotalAmount
        '
        Me.txtTotalAmount.DataField = "FeeAmount"
        Me.txtTotalAmount.Height = 0.1666667!
        Me.txtTotalAmount.Left = 7.375!
        Me.txtTotalAmount.Name = "txtTotalAmount"
        Me.txtTotalAmount.OutputFormat = resources.GetString("txtTotalAmount.OutputFormat")
        Me.txtTotalAmount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right; ddo-char-set: 1"
        Me.txtTotalAmount.Tag = ""
        Me.txtTotalAmount.Text = "FeeAmount"
        Me.txtTotalAmount.Top = 0!
        Me.txtTotalAmount.Width = 0.5833333!
        '
        'txtFixedFeeType
        '
        Me.txtFixedFeeType.DataField = "FixedFeeType"
        Me.txtFixedFeeType.Height = 0.1666667!
        Me.txtFixedFeeType.Left = 4.875!
        Me.txtFixedFeeType.Name = "txtFixedFeeType"
        Me.txtFixedFeeType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtFixedFeeType.Tag = ""
        Me.txtFixedFeeType.Text = "FixedFeeType"
        Me.txtFixedFeeType.Top = 0!
        Me.txtFixedFeeType.Width = 0.5!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label107, Me.txtCreationDate, Me.Label86, Me.txtEffectiveDate, Me.Label168, Me.Label169, Me.Label238, Me.Line239, Me.Line240, Me.txtPrintDate, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.txtFooterAgency2_Telephone, Me.TextBox6, Me.FooterAgency5_Location, Me.FooterAgency5_Telephone, Me.FooterAgency5_Address, Me.FooterAgency6_Location, Me.FooterAgency6_Telephone, Me.FooterAgency6_Address})
        Me.PageFooter.Height = 2.459!
        Me.PageFooter.Name = "PageFooter"
        '
        'NotesHeader
        '
        Me.NotesHeader.Height = 0!
        Me.NotesHeader.Name = "NotesHeader"
        '
        'NotesFooter
        '
        Me.NotesFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNotes, Me.Label234, Me.Line235})
        Me.NotesFooter.Height = 0.5099167!
        Me.NotesFooter.Name = "NotesFooter"
        '
        'txtNotes
        '
        Me.txtNotes.DataField = "Notes"
        Me.txtNotes.Height = 0.1666667!
        Me.txtNotes.Left = 0.04166668!
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtNotes.Tag = ""
        Me.txtNotes.Text = "Notes"
        Me.txtNotes.Top = 0.312!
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
        Me.Label234.Top = 0.062!
        Me.Label234.Width = 2.416667!
        '
        'Line235
        '
        Me.Line235.Height = 0!
        Me.Line235.Left = 0!
        Me.Line235.LineColor = System.Drawing.Color.FromArgb(CType(CType(51,Byte),Integer), CType(CType(51,Byte),Integer), CType(CType(153,Byte),Integer))
        Me.Line235.LineWeight = 2!
        Me.Line235.Name = "Line235"
        Me.Line235.Tag = ""
        Me.Line235.Top = 0.2703333!
        Me.Line235.Width = 7.958333!
        Me.Line235.X1 = 0!
        Me.Line235.X2 = 7.958333!
        Me.Line235.Y1 = 0.2703333!
        Me.Line235.Y2 = 0.2703333!
        '
        'OtherRateHeader
        '
        Me.OtherRateHeader.Height = 0!
        Me.OtherRateHeader.Name = "OtherRateHeader"
        '
        'OtherRateFooter
        '
        Me.OtherRateFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderNOAReport_OtherRates, Me.Label225, Me.Line226, Me.Label227, Me.Label228, Me.Label229, Me.Line230, Me.Label231, Me.Label232})
        Me.OtherRateFooter.Height = 0.7395833!
        Me.OtherRateFooter.Name = "OtherRateFooter"
        '
        'ProviderNOAReport_OtherRates
        '
        Me.ProviderNOAReport_OtherRates.CloseBorder = false
        Me.ProviderNOAReport_OtherRates.Height = 0.1666667!
        Me.ProviderNOAReport_OtherRates.Left = 0.04166668!
        Me.ProviderNOAReport_OtherRates.Name = "ProviderNOAReport_OtherRates"
        Me.ProviderNOAReport_OtherRates.Report = Nothing
        Me.ProviderNOAReport_OtherRates.ReportName = "ProviderNOAReport_OtherRates"
        Me.ProviderNOAReport_OtherRates.Top = 0.5203333!
        Me.ProviderNOAReport_OtherRates.Width = 7.938194!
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
        Me.Label225.Text = "Otras Tarifas"
        Me.Label225.Top = 0.062!
        Me.Label225.Width = 2.416667!
        '
        'Line226
        '
        Me.Line226.Height = 0!
        Me.Line226.Left = 0!
        Me.Line226.LineColor = System.Drawing.Color.FromArgb(CType(CType(51,Byte),Integer), CType(CType(51,Byte),Integer), CType(CType(153,Byte),Integer))
        Me.Line226.LineWeight = 2!
        Me.Line226.Name = "Line226"
        Me.Line226.Tag = ""
        Me.Line226.Top = 0.2703333!
        Me.Line226.Width = 7.958333!
        Me.Line226.X1 = 0!
        Me.Line226.X2 = 7.958333!
        Me.Line226.Y1 = 0.2703333!
        Me.Line226.Y2 = 0.2703333!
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
        Me.Label227.Top = 0.312!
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
        Me.Label228.Top = 0.312!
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
        Me.Label229.Top = 0.312!
        Me.Label229.Width = 0.75!
        '
        'Line230
        '
        Me.Line230.Height = 0!
        Me.Line230.Left = 0.01041667!
        Me.Line230.LineColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.Line230.LineWeight = 0!
        Me.Line230.Name = "Line230"
        Me.Line230.Tag = ""
        Me.Line230.Top = 0.4786667!
        Me.Line230.Width = 7.958333!
        Me.Line230.X1 = 0.01041667!
        Me.Line230.X2 = 7.96875!
        Me.Line230.Y1 = 0.4786667!
        Me.Line230.Y2 = 0.4786667!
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
        Me.Label231.Top = 0.312!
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
        Me.Label232.Top = 0.312!
        Me.Label232.Width = 0.6666667!
        '
        'TotalHoursHeader
        '
        Me.TotalHoursHeader.Height = 0!
        Me.TotalHoursHeader.Name = "TotalHoursHeader"
        '
        'TotalHoursFooter
        '
        Me.TotalHoursFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lnFeeTotal, Me.Line185, Me.txtNoFixedFees_Footer, Me.txtRegWeeklyHours, Me.Label172, Me.txtVacWeeklyHours, Me.Label174, Me.txtFeeTotal, Me.lblFeeTotal, Me.Line182})
        Me.TotalHoursFooter.Name = "TotalHoursFooter"
        '
        'lnFeeTotal
        '
        Me.lnFeeTotal.Height = 0!
        Me.lnFeeTotal.Left = 4.791667!
        Me.lnFeeTotal.LineColor = System.Drawing.Color.FromArgb(CType(CType(51,Byte),Integer), CType(CType(51,Byte),Integer), CType(CType(153,Byte),Integer))
        Me.lnFeeTotal.LineWeight = 2!
        Me.lnFeeTotal.Name = "lnFeeTotal"
        Me.lnFeeTotal.Tag = ""
        Me.lnFeeTotal.Top = 0!
        Me.lnFeeTotal.Width = 3.1875!
        Me.lnFeeTotal.X1 = 4.791667!
        Me.lnFeeTotal.X2 = 7.979167!
        Me.lnFeeTotal.Y1 = 0!
        Me.lnFeeTotal.Y2 = 0!
        '
        'Line185
        '
        Me.Line185.Height = 0!
        Me.Line185.Left = 2.40625!
        Me.Line185.LineColor = System.Drawing.Color.FromArgb(CType(CType(51,Byte),Integer), CType(CType(51,Byte),Integer), CType(CType(153,Byte),Integer))
        Me.Line185.LineWeight = 2!
        Me.Line185.Name = "Line185"
        Me.Line185.Tag = ""
        Me.Line185.Top = 0!
        Me.Line185.Width = 2.1875!
        Me.Line185.X1 = 2.40625!
        Me.Line185.X2 = 4.59375!
        Me.Line185.Y1 = 0!
        Me.Line185.Y2 = 0!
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
        Me.txtNoFixedFees_Footer.Style = "background-color: #80FFFF; color: Black; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.txtNoFixedFees_Footer.Tag = ""
        Me.txtNoFixedFees_Footer.Text = "NoFixedFees"
        Me.txtNoFixedFees_Footer.Top = 0.04166668!
        Me.txtNoFixedFees_Footer.Visible = false
        Me.txtNoFixedFees_Footer.Width = 1!
        '
        'txtRegWeeklyHours
        '
        Me.txtRegWeeklyHours.DataField = "RegWeeklyHours"
        Me.txtRegWeeklyHours.Height = 0.1666667!
        Me.txtRegWeeklyHours.Left = 1.208333!
        Me.txtRegWeeklyHours.Name = "txtRegWeeklyHours"
        Me.txtRegWeeklyHours.OutputFormat = resources.GetString("txtRegWeeklyHours.OutputFormat")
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
        Me.Label172.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: bold; text-align: left"
        Me.Label172.Tag = ""
        Me.Label172.Text = "Horas en Total:"
        Me.Label172.Top = 0.04166668!
        Me.Label172.Width = 0.7916667!
        '
        'txtVacWeeklyHours
        '
        Me.txtVacWeeklyHours.DataField = "VacWeeklyHours"
        Me.txtVacWeeklyHours.Height = 0.1666667!
        Me.txtVacWeeklyHours.Left = 3.625!
        Me.txtVacWeeklyHours.Name = "txtVacWeeklyHours"
        Me.txtVacWeeklyHours.OutputFormat = resources.GetString("txtVacWeeklyHours.OutputFormat")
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
        Me.Label174.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: bold; text-align: left"
        Me.Label174.Tag = ""
        Me.Label174.Text = "Horas en Total:"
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
        Me.txtFeeTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right; ddo-char-set: 1"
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
        Me.lblFeeTotal.Text = "Total:"
        Me.lblFeeTotal.Top = 0.04166668!
        Me.lblFeeTotal.Width = 2.333333!
        '
        'Line182
        '
        Me.Line182.Height = 0!
        Me.Line182.Left = 0!
        Me.Line182.LineColor = System.Drawing.Color.FromArgb(CType(CType(51,Byte),Integer), CType(CType(51,Byte),Integer), CType(CType(153,Byte),Integer))
        Me.Line182.LineWeight = 2!
        Me.Line182.Name = "Line182"
        Me.Line182.Tag = ""
        Me.Line182.Top = 0!
        Me.Line182.Width = 2.197917!
        Me.Line182.X1 = 0!
        Me.Line182.X2 = 2.197917!
        Me.Line182.Y1 = 0!
        Me.Line182.Y2 = 0!
        '
        'NOAPageHeader
        '
        Me.NOAPageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label8, Me.Line11, Me.ChildName, Me.Label142, Me.ScheduleStart, Me.txtScheduleID, Me.Label115, Me.ProviderName, Me.Address, Me.txtCityStateZip, Me.txtFamilyName, Me.Label141, Me.txtProviderID, Me.Label121, Me.txtFamilyID, Me.Label74, Me.txtChildID, Me.Label119, Me.Label68, Me.Label148, Me.txtProviderType, Me.Label151, Me.txtRegRateType, Me.txtVacRateType, Me.txtFTRate, Me.lblFT, Me.txtPTRate, Me.lblPT, Me.txtVacRate, Me.lblVFT, Me.txtVacPTRate, Me.lblVPT, Me.lnRates, Me.lnVRates, Me.lblStartTime, Me.lblStopTime, Me.lblDayOfWeek, Me.lblVStartTime, Me.lblVStopTime, Me.lblVDayOfWeek, Me.lblFixedFees, Me.lnFixedFees, Me.lblFixedFeeDescription, Me.lblFixedFeeDate, Me.lblFixedFeeType, Me.lblFixedFeeAmount, Me.lblRegularSchedule, Me.lblVacationSchedule, Me.Label233, Me.txtNoFixedFees_Header, Me.txtContractingTech, Me.Label242, Me.txtSecondaryFamilyName, Me.Label244, Me.Label71, Me.lblRegularRates, Me.lblVacationRates, Me.LogoImage, Me.Line9, Me.Line10, Me.lnFixedFee_2})
        Me.NOAPageHeader.Height = 4.145917!
        Me.NOAPageHeader.Name = "NOAPageHeader"
        Me.NOAPageHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'txtRegRateType
        '
        Me.txtRegRateType.DataField = "RegRateType"
        Me.txtRegRateType.Height = 0.1666667!
        Me.txtRegRateType.Left = 1.708333!
        Me.txtRegRateType.Name = "txtRegRateType"
        Me.txtRegRateType.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.txtRegRateType.Tag = ""
        Me.txtRegRateType.Text = "RegRateType"
        Me.txtRegRateType.Top = 3.552!
        Me.txtRegRateType.Width = 0.6976671!
        '
        'lblRegularRates
        '
        Me.lblRegularRates.Height = 0.2083333!
        Me.lblRegularRates.HyperLink = Nothing
        Me.lblRegularRates.Left = 1.094!
        Me.lblRegularRates.Name = "lblRegularRates"
        Me.lblRegularRates.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.lblRegularRates.Tag = ""
        Me.lblRegularRates.Text = "Pago @"
        Me.lblRegularRates.Top = 3.552333!
        Me.lblRegularRates.Width = 0.6145833!
        '
        'lblVacationRates
        '
        Me.lblVacationRates.Height = 0.2083333!
        Me.lblVacationRates.HyperLink = Nothing
        Me.lblVacationRates.Left = 3.552!
        Me.lblVacationRates.Name = "lblVacationRates"
        Me.lblVacationRates.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
        Me.lblVacationRates.Tag = ""
        Me.lblVacationRates.Text = "Pago @"
        Me.lblVacationRates.Top = 3.531333!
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
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = 0.01!
        Me.Line9.LineColor = System.Drawing.Color.FromArgb(CType(CType(51,Byte),Integer), CType(CType(51,Byte),Integer), CType(CType(153,Byte),Integer))
        Me.Line9.LineWeight = 2!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 4.125!
        Me.Line9.Width = 2.187501!
        Me.Line9.X1 = 0.01!
        Me.Line9.X2 = 2.197501!
        Me.Line9.Y1 = 4.125!
        Me.Line9.Y2 = 4.125!
        '
        'Line10
        '
        Me.Line10.Height = 0!
        Me.Line10.Left = 2.416251!
        Me.Line10.LineColor = System.Drawing.Color.FromArgb(CType(CType(51,Byte),Integer), CType(CType(51,Byte),Integer), CType(CType(153,Byte),Integer))
        Me.Line10.LineWeight = 2!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 4.125!
        Me.Line10.Width = 2.197916!
        Me.Line10.X1 = 2.416251!
        Me.Line10.X2 = 4.614167!
        Me.Line10.Y1 = 4.125!
        Me.Line10.Y2 = 4.125!
        '
        'lnFixedFee_2
        '
        Me.lnFixedFee_2.Height = 0!
        Me.lnFixedFee_2.Left = 4.801667!
        Me.lnFixedFee_2.LineColor = System.Drawing.Color.FromArgb(CType(CType(51,Byte),Integer), CType(CType(51,Byte),Integer), CType(CType(153,Byte),Integer))
        Me.lnFixedFee_2.LineWeight = 2!
        Me.lnFixedFee_2.Name = "lnFixedFee_2"
        Me.lnFixedFee_2.Tag = ""
        Me.lnFixedFee_2.Top = 4.125!
        Me.lnFixedFee_2.Width = 3.177083!
        Me.lnFixedFee_2.X1 = 4.801667!
        Me.lnFixedFee_2.X2 = 7.97875!
        Me.lnFixedFee_2.Y1 = 4.125!
        Me.lnFixedFee_2.Y2 = 4.125!
        '
        'NOAPageFooter
        '
        Me.NOAPageFooter.Height = 0!
        Me.NOAPageFooter.Name = "NOAPageFooter"
        Me.NOAPageFooter.PrintAtBottom = true
        '
        'Label107
        '
        Me.Label107.Height = 0.25!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 0.02083325!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label107.Tag = ""
        Me.Label107.Text = "FIRMA AUTORIZADA DE TALREVAN"
        Me.Label107.Top = 4.470348E-08!
        Me.Label107.Width = 2.083333!
        '
        'txtCreationDate
        '
        Me.txtCreationDate.DataField = "CreationDate"
        Me.txtCreationDate.Height = 0.1666667!
        Me.txtCreationDate.Left = 7.229167!
        Me.txtCreationDate.Name = "txtCreationDate"
        Me.txtCreationDate.OutputFormat = resources.GetString("txtCreationDate.OutputFormat")
        Me.txtCreationDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.txtCreationDate.Tag = ""
        Me.txtCreationDate.Text = "CreationDate"
        Me.txtCreationDate.Top = 4.470348E-08!
        Me.txtCreationDate.Width = 0.75!
        '
        'Label86
        '
        Me.Label86.Height = 0.4791667!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 0.02083325!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label86.Tag = ""
        Me.Label86.Text = "Por favor guarde esta copia para su archivo.  Sí tiene alguna pregunta sobre la ac" &
    "ción descrita arriba, por favor contacte a el (la) especialista de autorización "& _ 
    "(Authorization Specialist)."
        Me.Label86.Top = 0.3333333!
        Me.Label86.Width = 7.958333!
        '
        'txtEffectiveDate
        '
        Me.txtEffectiveDate.DataField = "EffectiveDate"
        Me.txtEffectiveDate.Height = 0.1666667!
        Me.txtEffectiveDate.Left = 0.8958333!
        Me.txtEffectiveDate.Name = "txtEffectiveDate"
        Me.txtEffectiveDate.OutputFormat = resources.GetString("txtEffectiveDate.OutputFormat")
        Me.txtEffectiveDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.txtEffectiveDate.Tag = ""
        Me.txtEffectiveDate.Text = "EffectiveDate"
        Me.txtEffectiveDate.Top = 0.9166667!
        Me.txtEffectiveDate.Width = 1.083333!
        '
        'Label168
        '
        Me.Label168.Height = 0.1666667!
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 0.06249993!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" &
    "nt-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label168.Tag = ""
        Me.Label168.Text = "Fecha Efectiva:"
        Me.Label168.Top = 0.9166667!
        Me.Label168.Width = 0.7916667!
        '
        'Label169
        '
        Me.Label169.Height = 0.1666667!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 6.270833!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" &
    "nt-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label169.Tag = ""
        Me.Label169.Text = "Fecha de Impresión:"
        Me.Label169.Top = 0.9166667!
        Me.Label169.Width = 1!
        '
        'Label238
        '
        Me.Label238.Height = 0.2083333!
        Me.Label238.HyperLink = Nothing
        Me.Label238.Left = 6.6875!
        Me.Label238.Name = "Label238"
        Me.Label238.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label238.Tag = ""
        Me.Label238.Text = "FECHA"
        Me.Label238.Top = 4.470348E-08!
        Me.Label238.Width = 0.5003331!
        '
        'Line239
        '
        Me.Line239.Height = 0!
        Me.Line239.Left = 2.104167!
        Me.Line239.LineColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.Line239.LineWeight = 0!
        Me.Line239.Name = "Line239"
        Me.Line239.Tag = ""
        Me.Line239.Top = 0.1666666!
        Me.Line239.Width = 4.5!
        Me.Line239.X1 = 2.104167!
        Me.Line239.X2 = 6.604167!
        Me.Line239.Y1 = 0.1666666!
        Me.Line239.Y2 = 0.1666666!
        '
        'Line240
        '
        Me.Line240.Height = 0!
        Me.Line240.Left = 7.1875!
        Me.Line240.LineColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.Line240.LineWeight = 0!
        Me.Line240.Name = "Line240"
        Me.Line240.Tag = ""
        Me.Line240.Top = 0.1666666!
        Me.Line240.Width = 0.791667!
        Me.Line240.X1 = 7.1875!
        Me.Line240.X2 = 7.979167!
        Me.Line240.Y1 = 0.1666666!
        Me.Line240.Y2 = 0.1666666!
        '
        'txtPrintDate
        '
        Me.txtPrintDate.DataField = "PrintDate"
        Me.txtPrintDate.Height = 0.1669167!
        Me.txtPrintDate.Left = 7.270833!
        Me.txtPrintDate.Name = "txtPrintDate"
        Me.txtPrintDate.OutputFormat = resources.GetString("txtPrintDate.OutputFormat")
        Me.txtPrintDate.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.txtPrintDate.Text = "PrintDate"
        Me.txtPrintDate.Top = 0.9170001!
        Me.txtPrintDate.Width = 0.708!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "FooterAgency1_Location"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 0.8958333!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "FooterAgency1_Location"
        Me.TextBox1.Top = 1.219!
        Me.TextBox1.Width = 3.125!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "FooterAgency1_Telephone"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 0.8958333!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "FooterAgency1_Telephone"
        Me.TextBox2.Top = 1.385665!
        Me.TextBox2.Width = 3.125!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "FooterAgency1_Address"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 0.8958333!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "FooterAgency1_Address"
        Me.TextBox3.Top = 1.552333!
        Me.TextBox3.Width = 3.125!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "FooterAgency1_Website"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 0.8958333!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "FooterAgency1_Website"
        Me.TextBox4.Top = 1.719!
        Me.TextBox4.Width = 3.125!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "FooterAgency2_Location"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 0.8961332!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "FooterAgency2_Location"
        Me.TextBox5.Top = 1.958333!
        Me.TextBox5.Width = 3.5!
        '
        'txtFooterAgency2_Telephone
        '
        Me.txtFooterAgency2_Telephone.DataField = "FooterAgency2_Telephone"
        Me.txtFooterAgency2_Telephone.Height = 0.1666667!
        Me.txtFooterAgency2_Telephone.Left = 0.8961332!
        Me.txtFooterAgency2_Telephone.Name = "txtFooterAgency2_Telephone"
        Me.txtFooterAgency2_Telephone.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.txtFooterAgency2_Telephone.Tag = ""
        Me.txtFooterAgency2_Telephone.Text = "FooterAgency2_Telephone" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.txtFooterAgency2_Telephone.Top = 2.124999!
        Me.txtFooterAgency2_Telephone.Width = 3.5!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "FooterAgency2_Address"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 0.8961332!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "FooterAgency2_Address"
        Me.TextBox6.Top = 2.291666!
        Me.TextBox6.Width = 3.5!
        '
        'FooterAgency5_Location
        '
        Me.FooterAgency5_Location.DataField = "FooterAgency5_Location"
        Me.FooterAgency5_Location.Height = 0.1666667!
        Me.FooterAgency5_Location.Left = 4.427134!
        Me.FooterAgency5_Location.Name = "FooterAgency5_Location"
        Me.FooterAgency5_Location.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.FooterAgency5_Location.Tag = ""
        Me.FooterAgency5_Location.Text = "FooterAgency5_Location"
        Me.FooterAgency5_Location.Top = 1.219333!
        Me.FooterAgency5_Location.Width = 3.125!
        '
        'FooterAgency5_Telephone
        '
        Me.FooterAgency5_Telephone.DataField = "FooterAgency5_Telephone"
        Me.FooterAgency5_Telephone.Height = 0.1666667!
        Me.FooterAgency5_Telephone.Left = 4.427134!
        Me.FooterAgency5_Telephone.Name = "FooterAgency5_Telephone"
        Me.FooterAgency5_Telephone.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.FooterAgency5_Telephone.Tag = ""
        Me.FooterAgency5_Telephone.Text = "FooterAgency5_Telephone"
        Me.FooterAgency5_Telephone.Top = 1.386333!
        Me.FooterAgency5_Telephone.Width = 3.125!
        '
        'FooterAgency5_Address
        '
        Me.FooterAgency5_Address.DataField = "FooterAgency5_Address"
        Me.FooterAgency5_Address.Height = 0.1666667!
        Me.FooterAgency5_Address.Left = 4.427134!
        Me.FooterAgency5_Address.Name = "FooterAgency5_Address"
        Me.FooterAgency5_Address.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.FooterAgency5_Address.Tag = ""
        Me.FooterAgency5_Address.Text = "FooterAgency5_Address"
        Me.FooterAgency5_Address.Top = 1.552333!
        Me.FooterAgency5_Address.Width = 3.125!
        '
        'FooterAgency6_Location
        '
        Me.FooterAgency6_Location.DataField = "FooterAgency6_Location"
        Me.FooterAgency6_Location.Height = 0.1666667!
        Me.FooterAgency6_Location.Left = 4.427433!
        Me.FooterAgency6_Location.Name = "FooterAgency6_Location"
        Me.FooterAgency6_Location.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.FooterAgency6_Location.Tag = ""
        Me.FooterAgency6_Location.Text = "FooterAgency6_Location"
        Me.FooterAgency6_Location.Top = 1.958333!
        Me.FooterAgency6_Location.Width = 3.5!
        '
        'FooterAgency6_Telephone
        '
        Me.FooterAgency6_Telephone.DataField = "FooterAgency6_Telephone"
        Me.FooterAgency6_Telephone.Height = 0.1666667!
        Me.FooterAgency6_Telephone.Left = 4.427433!
        Me.FooterAgency6_Telephone.Name = "FooterAgency6_Telephone"
        Me.FooterAgency6_Telephone.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.FooterAgency6_Telephone.Tag = ""
        Me.FooterAgency6_Telephone.Text = "FooterAgency6_Telephone" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.FooterAgency6_Telephone.Top = 2.125334!
        Me.FooterAgency6_Telephone.Width = 3.5!
        '
        'FooterAgency6_Address
        '
        Me.FooterAgency6_Address.DataField = "FooterAgency6_Address"
        Me.FooterAgency6_Address.Height = 0.1666667!
        Me.FooterAgency6_Address.Left = 4.427433!
        Me.FooterAgency6_Address.Name = "FooterAgency6_Address"
        Me.FooterAgency6_Address.Style = "color: Navy; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.FooterAgency6_Address.Tag = ""
        Me.FooterAgency6_Address.Text = "FooterAgency6_Address" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "_Address"
        Me.FooterAgency6_Address.Top = 2.292333!
        Me.FooterAgency6_Address.Width = 3.5!
        '
        'ProviderNOAReport_TALREVAN_Spanish
        '
        Me.MasterReport = false
        strSql.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReports2000.mdb"
        strSql.SQL = "Select * from [qrptProviderNOA]"
        Me.DataSource = strSql
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.NOAPageHeader)
        Me.Sections.Add(Me.NotesHeader)
        Me.Sections.Add(Me.OtherRateHeader)
        Me.Sections.Add(Me.TotalHoursHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.TotalHoursFooter)
        Me.Sections.Add(Me.OtherRateFooter)
        Me.Sections.Add(Me.NotesFooter)
        Me.Sections.Add(Me.NOAPageFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-we"& _ 
                    "ight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; fo"& _ 
                    "nt-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label71,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ChildName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label142,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ScheduleStart,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtScheduleID,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label115,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ProviderName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Address,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtCityStateZip,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFamilyName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label141,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtProviderID,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label121,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFamilyID,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label74,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtChildID,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label119,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label68,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label148,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtProviderType,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label151,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtVacRateType,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFTRate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblFT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPTRate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblPT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtVacRate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblVFT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtVacPTRate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblVPT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblStartTime,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblStopTime,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblDayOfWeek,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblVStartTime,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblVStopTime,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblVDayOfWeek,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblFixedFees,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblFixedFeeDescription,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblFixedFeeDate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblFixedFeeType,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblFixedFeeAmount,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblRegularSchedule,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblVacationSchedule,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label233,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNoFixedFees_Header,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtContractingTech,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label242,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSecondaryFamilyName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label244,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRegularStartTime,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRegularWeekDay,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRegularStopTime,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtVacationStartTime,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtVacationWeekDay,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtVacationStopTime,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFeeDate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFeeDescription,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTotalAmount,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFixedFeeType,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNotes,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label234,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label225,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label227,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label228,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label229,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label231,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label232,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNoFixedFees_Footer,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRegWeeklyHours,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label172,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtVacWeeklyHours,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label174,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFeeTotal,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblFeeTotal,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRegRateType,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblRegularRates,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblVacationRates,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.LogoImage,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label107,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtCreationDate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label86,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtEffectiveDate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label168,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label169,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label238,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPrintDate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFooterAgency2_Telephone,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.FooterAgency5_Location,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.FooterAgency5_Telephone,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.FooterAgency5_Address,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.FooterAgency6_Location,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.FooterAgency6_Telephone,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.FooterAgency6_Address,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me,System.ComponentModel.ISupportInitialize).EndInit

    End Sub

End Class

Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class ProviderNOAReport_Placer
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "ActiveReports Designer generated code"
    Private WithEvents GroupHeader1 As GroupHeader
    Private WithEvents GroupFooter1 As GroupFooter
    Private WithEvents GroupHeader2 As GroupHeader
    Private WithEvents GroupFooter2 As GroupFooter
    Private WithEvents GroupHeader3 As GroupHeader
    Private WithEvents GroupFooter3 As GroupFooter
    Private WithEvents ProviderIDHeader As GroupHeader
    Private WithEvents ProviderIDFooter As GroupFooter
    Private WithEvents Label8 As Label
    Private WithEvents Line11 As Line
    Private WithEvents ChildName As TextBox
    Private WithEvents Label142 As Label
    Private WithEvents ScheduleStart As TextBox
    Private WithEvents Label71 As Label
    Private WithEvents txtScheduleID As TextBox
    Private WithEvents Label115 As Label
    Private WithEvents txtFamilyName As TextBox
    Private WithEvents Label141 As Label
    Private WithEvents txtProviderID As TextBox
    Private WithEvents Label121 As Label
    Private WithEvents txtFamilyID As TextBox
    Private WithEvents Label74 As Label
    Private WithEvents txtChildID As TextBox
    Private WithEvents Label119 As Label
    Private WithEvents Label68 As Label
    Private WithEvents txtProviderType As TextBox
    Private WithEvents Label151 As Label
    Private WithEvents txtRegRateType As TextBox
    Private WithEvents txtVacRateType As TextBox
    Private WithEvents txtFTRate As TextBox
    Private WithEvents lblFT As Label
    Private WithEvents txtPTRate As TextBox
    Private WithEvents lblPT As Label
    Private WithEvents txtVacRate As TextBox
    Private WithEvents lblVFT As Label
    Private WithEvents txtVacPTRate As TextBox
    Private WithEvents lblVPT As Label
    Private WithEvents lnRates As Line
    Private WithEvents lnVRates As Line
    Private WithEvents lblStartTime As Label
    Private WithEvents lblStopTime As Label
    Private WithEvents lblDayOfWeek As Label
    Private WithEvents lblVStartTime As Label
    Private WithEvents lblVStopTime As Label
    Private WithEvents lblVDayOfWeek As Label
    Private WithEvents lblFixedFees As Label
    Private WithEvents lnFixedFees As Line
    Private WithEvents lblFixedFeeDescription As Label
    Private WithEvents lblFixedFeeDate As Label
    Private WithEvents lblFixedFeeType As Label
    Private WithEvents lblFixedFeeAmount As Label
    Private WithEvents lblRegularSchedule As Label
    Private WithEvents lblRegularRates As Label
    Private WithEvents lblVacationSchedule As Label
    Private WithEvents lblVacationRates As Label
    Private WithEvents Label233 As Label
    Private WithEvents txtNoFixedFees_Header As TextBox
    Private WithEvents Label242 As Label
    Private WithEvents txtSecondaryFamilyName As TextBox
    Private WithEvents Label244 As Label
    Private WithEvents txtLogoFile As TextBox
    Private WithEvents txtRegularStartTime As TextBox
    Private WithEvents txtRegularWeekDay As TextBox
    Private WithEvents txtRegularStopTime As TextBox
    Private WithEvents txtVacationStartTime As TextBox
    Private WithEvents txtVacationWeekDay As TextBox
    Private WithEvents txtVacationStopTime As TextBox
    Private WithEvents txtFeeDate As TextBox
    Private WithEvents txtFeeDescription As TextBox
    Private WithEvents txtTotalAmount As GrapeCity.ActiveReports.SectionReportModel.TextBox

#End Region

End Class

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class CertificateReport_Bananas_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents ReportHeader As ReportHeader
    Private WithEvents ReportFooter As ReportFooter
    Private WithEvents ScheduleTypeHeader As GroupHeader
    Private WithEvents ScheduleTypeFooter As GroupFooter
    Private WithEvents txtTotalHours As TextBox
    Private WithEvents Line369 As Line
    Private WithEvents lblRateTypeCodes As Label
    Private WithEvents Line1 As Line
    Private WithEvents txtNoDetail As TextBox
    Private WithEvents chkRateBook As CheckBox
    Private WithEvents chkDinner As CheckBox
    Private WithEvents chkSeverelyHandicapped As CheckBox
    Private WithEvents chkEvening As CheckBox
    Private WithEvents chkSaturday As CheckBox
    Private WithEvents chkVariable As CheckBox
    Private WithEvents txtRateType As TextBox
    Private WithEvents txtStartTime As TextBox
    Private WithEvents txtStopTime As TextBox
    Private WithEvents txtDailyHours As TextBox
    Private WithEvents txtWeeklyHours As TextBox
    Private WithEvents txtFTRate As TextBox
    Private WithEvents txtPTRate As TextBox
    Private WithEvents txtFTCoPay As TextBox
    Private WithEvents txtPTCoPay As TextBox
    Private WithEvents txtProgramCode As TextBox
    Private WithEvents txtScheduleDetailID As TextBox
    Private WithEvents chkSunday As CheckBox
    Private WithEvents chkMonday As CheckBox
    Private WithEvents chkTuesday As CheckBox
    Private WithEvents chkWednesday As CheckBox
    Private WithEvents chkThursday As CheckBox
    Private WithEvents chkFriday As CheckBox
    Private WithEvents chkWeekend As CheckBox
    Private WithEvents chkSpecialNeeds As CheckBox
    Private WithEvents chkExceptionalNeeds As CheckBox
    Private WithEvents chkBreakfast As CheckBox
    Private WithEvents chkLunch As CheckBox
    Private WithEvents chkSnack As CheckBox
    Private WithEvents Line319 As Line
    Private WithEvents txtScheduleType As TextBox
    Private WithEvents Label325 As Label
    Private WithEvents Label327 As Label
    Private WithEvents Label305 As Label
    Private WithEvents Label303 As Label
    Private WithEvents Label326 As Label
    Private WithEvents Line322 As Line
    Private WithEvents Label352 As Label
    Private WithEvents Label353 As Label
    Private WithEvents Label354 As Label
    Private WithEvents Label328 As Label
    Private WithEvents Label330 As Label
    Private WithEvents Label331 As Label
    Private WithEvents Label333 As Label
    Private WithEvents Label335 As Label
    Private WithEvents Label341 As Label
    Private WithEvents Label342 As Label
    Private WithEvents Label343 As Label
    Private WithEvents Label344 As Label
    Private WithEvents Label345 As Label
    Private WithEvents Label346 As Label
    Private WithEvents Label371 As Label
    Private WithEvents Label373 As Label
    Private WithEvents Label375 As Label
    Private WithEvents Label377 As Label
    Private WithEvents Label379 As Label
    Private WithEvents Label381 As Label
    Private WithEvents Label383 As Label
    Private WithEvents Label385 As Label
    Private WithEvents Label387 As Label
    Private WithEvents Label389 As Label
    Private WithEvents Label337 As Label
    Private WithEvents Label329 As Label
End Class

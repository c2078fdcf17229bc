Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Document

Partial Public Class CertificateFamilyReport_Default
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents lblPaidByParent As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label206 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label213 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label215 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label216 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line220 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line225 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label229 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line241 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label288 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFeeDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line290 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents subText As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents txtProviderTypeID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderPayeeName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderPayeeNameLabel As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents chkRateBook As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkDinner As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkSeverelyHandicapped As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkEvening As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkSaturday As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkVariable As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkSunday As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkMonday As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkTuesday As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkWednesday As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkThursday As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkFriday As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkWeekend As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkSpecialNeeds As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkExceptionalNeeds As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkBreakfast As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkLunch As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkSnack As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkAboveRMR As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkNonZeroCoPay As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkEnrolled As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkActual As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkPaidByAgency As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkPaidByParent As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkSiblingDiscount As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents SpecialistLastNameSortHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SpecialistLastNameSortFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents SpecialistFirstNameSortHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SpecialistFirstNameSortFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramSortHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramSortFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ParentLastNameSortHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ParentLastNameSortFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderPayeeNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderPayeeNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents LastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents LastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents FirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyCSZ As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyPhoneExtension As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label127 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class

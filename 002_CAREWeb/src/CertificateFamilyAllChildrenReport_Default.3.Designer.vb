Option Strict On
Option Explicit On

Partial Public Class CertificateFamilyAllChildrenReport_Default
    Inherits GrapeCity.ActiveReports.SectionReport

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
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label134 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblCertificateRedeemable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line147 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line148 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line149 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblCertificateNontransferrable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblCertificate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line263 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtSpecialist As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label125 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line153 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtFullTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPartTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label452 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line453 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line454 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label449 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label451 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAgreement As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAgreementRedeemable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAgreementNontransferrable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class

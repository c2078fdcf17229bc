Option Strict On
Option Explicit On


Partial Public Class CertificateReport_Default
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMemoOverRMR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label242 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label229 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents chkAboveRMR As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkNonZeroCoPay As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkEnrolled As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkActual As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyCSZ As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyPhoneExtension As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblCertificate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line263 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtSpecialist As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label125 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line153 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblAgreement As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label127 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label128 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label130 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtChildDOB As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label132 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAge As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label134 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label136 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblStopDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblCertificateRedeemable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line143 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line144 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line145 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line146 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line147 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line148 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line149 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblCertificateNontransferrable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSchedule As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblScheduleID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lnScheduleID As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtFullTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPartTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label452 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line453 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line454 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label449 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label451 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAgreementRedeemable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAgreementNontransferrable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lnStopDate As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line150 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents FeeRateType As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderPayeeName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label175 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label178 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line180 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class CertificateFamilyReport_IxroTo
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label128 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label130 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtChildDOB As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label132 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAge As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line143 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line144 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line145 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line146 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label337 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProgramCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line373 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label206 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label215 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSchedule As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label302 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line303 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label197 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtRegistrationMaterials As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line225 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label288 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFeeDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line290 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label428 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line432 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line469 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label134 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label152 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line149 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line150 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lnStopDate As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label357 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line358 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line360 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtTelephoneNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label365 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line366 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox15 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox17 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label175 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label178 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class

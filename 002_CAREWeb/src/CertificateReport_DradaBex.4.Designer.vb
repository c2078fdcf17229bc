Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.ComponentModel

Partial Public Class CertificateReport_DradaBex
    Inherits SectionReport

#Region " Designer-Defined Controls "

    Private WithEvents ReportHeader As SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As SectionReportModel.ReportFooter

    Private WithEvents txtAgencyName As SectionReportModel.TextBox
    Private WithEvents txtAgencyAddress1 As SectionReportModel.TextBox
    Private WithEvents txtAgencyCSZ As SectionReportModel.TextBox
    Private WithEvents txtAgencyPhoneExtension As SectionReportModel.TextBox


    Private WithEvents lblCertificate As SectionReportModel.Label
    Private WithEvents Line263 As SectionReportModel.Line
    Private WithEvents txtSpecialist As SectionReportModel.TextBox
    Private WithEvents Label125 As SectionReportModel.Label
    Private WithEvents Line153 As SectionReportModel.Line
    Private WithEvents lblAgreement As SectionReportModel.Label
    Private WithEvents Label446 As SectionReportModel.Label
    Private WithEvents ReportInfo2 As SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As SectionReportModel.ReportInfo


    Private WithEvents ProgramNameHeader As SectionReportModel.GroupHeader
    Private WithEvents ProgramNameFooter As SectionReportModel.GroupFooter

    Private WithEvents subText As SectionReportModel.SubReport


    Private WithEvents ProviderIDHeader As SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As SectionReportModel.GroupFooter
    Private WithEvents Label242 As SectionReportModel.Label
    Private WithEvents txtProviderPayeeName As SectionReportModel.TextBox
    Private WithEvents txtMemo As SectionReportModel.TextBox
    Private WithEvents txtMemoOverRMR As SectionReportModel.TextBox
    Private WithEvents Label175 As SectionReportModel.Label
    Private WithEvents txtProviderAddress As SectionReportModel.TextBox
    Private WithEvents Label178 As SectionReportModel.Label
    Private WithEvents txtProviderID As SectionReportModel.TextBox
    Private WithEvents Line180 As SectionReportModel.Line
    Private WithEvents Line182 As SectionReportModel.Line
    Private WithEvents Label206 As SectionReportModel.Label
    Private WithEvents Label213 As SectionReportModel.Label
    Private WithEvents Label215 As SectionReportModel.Label
    Private WithEvents Label216 As SectionReportModel.Label
    Private WithEvents txtProviderType As SectionReportModel.TextBox
    Private WithEvents Line220 As SectionReportModel.Line
    Private WithEvents Line241 As SectionReportModel.Line
    Private WithEvents txtProviderTypeID As SectionReportModel.TextBox
    Private WithEvents txtProviderPayeeNameLabel As SectionReportModel.TextBox
    Private WithEvents chkAboveRMR As SectionReportModel.CheckBox
    Private WithEvents chkNonZeroCoPay As SectionReportModel.CheckBox
    Private WithEvents chkSiblingDiscount As SectionReportModel.CheckBox
    Private WithEvents subFixedFees As SectionReportModel.SubReport


    Private WithEvents ScheduleIDHeader As SectionReportModel.GroupHeader
    Private WithEvents ScheduleIDFooter As SectionReportModel.GroupFooter

    Private WithEvents CoPayHeader As SectionReportModel.GroupHeader
    Private WithEvents CoPayFooter As SectionReportModel.GroupFooter
    Private WithEvents Label127 As SectionReportModel.Label
    Private WithEvents Label32 As SectionReportModel.Label
    Private WithEvents Label33 As SectionReportModel.Label


    Private WithEvents txtParentName As SectionReportModel.TextBox

    Private WithEvents txtAddress1 As SectionReportModel.TextBox
    Private WithEvents txtChildName As SectionReportModel.TextBox
    Private WithEvents Label128 As SectionReportModel.Label
    Private WithEvents txtChildID As SectionReportModel.TextBox
    Private WithEvents Label130 As SectionReportModel.Label
    Private WithEvents txtChildDOB As SectionReportModel.TextBox
    Private WithEvents Label132 As SectionReportModel.Label
    Private WithEvents txtAge As SectionReportModel.TextBox
    Private WithEvents Label134 As SectionReportModel.Label
    Private WithEvents txtFamilyID As SectionReportModel.TextBox
    Private WithEvents Label136 As SectionReportModel.Label
    Private WithEvents txtStartDate As SectionReportModel.TextBox
    Private WithEvents txtStopDate As SectionReportModel.TextBox
    Private WithEvents lblStopDate As SectionReportModel.Label
    Private WithEvents lblCertificateRedeemable As SectionReportModel.Label
#End Region

End Class

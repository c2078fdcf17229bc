Option Strict Off
Option Explicit On

Imports System.Net.Http
Imports CAREData
Imports GrapeCity.ActiveReports

Partial Public Class HourlyChildCountReport_Default
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ClassroomIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassroomIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtProvider As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtClassroom As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text463 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtClassroomID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label426 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtMaximumEnrollment As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text428 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label429 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text431 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label433 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFooterFlag As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TypeIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TypeIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label530 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblChildName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label312 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label313 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label314 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label353 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label354 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label355 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label356 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label357 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label358 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label359 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label360 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label361 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label362 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label363 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label364 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label365 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label366 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label367 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class

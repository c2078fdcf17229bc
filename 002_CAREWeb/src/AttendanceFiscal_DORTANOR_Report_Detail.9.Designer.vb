Imports Microsoft.VisualBasic
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing

Partial Public Class AttendanceFiscal_DORTANOR_Report_Detail
    Inherits GrapeCity.ActiveReports.SectionReport

#Region " ActiveReport Designer generated code "

    Private WithEvents Text368 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box369 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text370 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box371 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text372 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box373 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text374 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box375 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text376 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box377 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text378 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box381 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box382 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text383 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label384 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgeGroupSubtotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label388 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line437 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box379 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtAdjustmentFactorSummary_AgeGroup As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box389 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text390 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box391 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text392 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box393 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text394 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box395 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text396 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box397 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text398 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box399 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text400 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box401 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text402 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box405 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box406 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text407 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label408 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderNameSubtotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents G3_Subtotal As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line438 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box403 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text404 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box413 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text414 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box415 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text416 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box417 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text418 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box419 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text420 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box421 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text422 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box423 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text424 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box425 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text426 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box429 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box430 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text431 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label432 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProgramNameSubtotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents G1_Subtotal As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line439 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box427 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text428 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtClassroomID_rptHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramID_rptHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderID_rptHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
#End Region
End Class

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_TALREVAN_MonthlySignature
  Inherits GrapeCity.ActiveReports.SectionReport

  Private WithEvents Label190 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label337 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Box336 As GrapeCity.ActiveReports.SectionReportModel.Shape
  Private WithEvents Label223 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label224 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label225 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label229 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label230 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label235 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label239 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label240 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label242 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label245 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label246 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label277 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Line335 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line238 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line243 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line244 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line338 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Label274 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents txtDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Label460 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label461 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Line527 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line528 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line35 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Line36 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Line33 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_1 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_2 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_3 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_4 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_5 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_6 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_7 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_8 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_9 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_10 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_11 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_12 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_13 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_14 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_15 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_16 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_17 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_18 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_19 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_20 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_21 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_22 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_23 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_24 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_25 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_26 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_28 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_29 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_30 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_31 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line_27 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
  Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
End Class

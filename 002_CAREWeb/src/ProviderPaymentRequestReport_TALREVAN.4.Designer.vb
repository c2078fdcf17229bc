Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class ProviderPaymentRequestReport_TALREVAN
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Line260 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line261 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line262 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line263 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text264 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text265 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text266 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text267 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label268 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label269 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label270 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label271 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line272 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label274 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line275 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label276 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label278 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label279 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box280 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label281 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text282 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box283 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box284 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box285 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box286 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box287 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box288 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label289 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label290 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label291 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label292 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label293 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label294 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label295 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label296 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label297 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label298 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label299 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label300 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box301 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text303 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label304 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label305 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text317 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label338 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line339 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text340 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line341 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text342 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label343 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text344 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text345 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label346 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label347 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Box368 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box369 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label370 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label371 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label372 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label373 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label374 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label375 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label376 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label377 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label378 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents txtBarcode As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PPRCountHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PPRCountFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents AttendanceSheetIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents AttendanceSheetIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class

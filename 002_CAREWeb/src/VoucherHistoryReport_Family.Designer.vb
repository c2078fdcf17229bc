Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class VoucherHistoryReport_Family
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents LedgerDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents PaymentTypeID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents RateTypeID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents CareTimeID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Rate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Units As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text58 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Current As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Prior As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text76 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text77 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text87 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text88 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtReportDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line44 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text82 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text83 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text84 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text119 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text120 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label122 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label106 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text107 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label144 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class

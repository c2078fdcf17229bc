Partial Public Class AttendanceSheetReport_ELRATIA
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents SignatureHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
End Class

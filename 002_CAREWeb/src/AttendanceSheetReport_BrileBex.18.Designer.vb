Partial Public Class AttendanceSheetReport_BrileBex
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class

Partial Public Class AttendanceSheetReport_NORRARA
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
End Class

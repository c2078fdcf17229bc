Partial Public Class AttendanceSheetReport_SYNORIX
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
End Class

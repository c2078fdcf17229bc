Partial Class HourlyChildCountReport_Default
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
End Class

Partial Public Class FamilyNOAReport_ZENROVEX_DefaultOriginal
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
End Class

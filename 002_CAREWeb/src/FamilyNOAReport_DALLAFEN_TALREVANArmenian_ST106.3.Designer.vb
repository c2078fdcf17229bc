Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST106
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

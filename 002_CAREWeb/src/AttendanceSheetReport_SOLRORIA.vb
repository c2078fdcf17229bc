Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Export.Excel.Section
Imports CAREWeb.CARE_Shared.Functions

Partial Public Class AttendanceSheetReport_SOLRORIA
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

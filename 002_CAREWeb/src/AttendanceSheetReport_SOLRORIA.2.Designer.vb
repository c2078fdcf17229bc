Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class AttendanceSheetReport_SOLRORIA
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

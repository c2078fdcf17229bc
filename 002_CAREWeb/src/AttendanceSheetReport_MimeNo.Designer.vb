Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AttendanceSheetReport_MimeNo
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

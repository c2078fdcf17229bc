Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated>
Partial Public Class AttendanceSheetReport_PFS
    Inherits SectionReport

End Class

Imports GrapeCity.ActiveReports.SectionReportModel

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AttendanceSheetReport_QUADELIO
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

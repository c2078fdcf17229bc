<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AttendanceSheetReport_ICES
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

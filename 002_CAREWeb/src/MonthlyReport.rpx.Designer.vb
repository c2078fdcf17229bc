<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AttendanceSheetReport_DefaultMonthly
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

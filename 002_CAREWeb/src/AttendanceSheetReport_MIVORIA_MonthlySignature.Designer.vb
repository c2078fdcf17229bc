<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AttendanceSheetReport_MIVORIA_MonthlySignature
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

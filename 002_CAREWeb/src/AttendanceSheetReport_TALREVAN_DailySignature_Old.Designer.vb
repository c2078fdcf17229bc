<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AttendanceSheetReport_TALREVAN_DailySignature_Old
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

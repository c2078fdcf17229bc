<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AttendanceSheetReport_PELRELIA
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

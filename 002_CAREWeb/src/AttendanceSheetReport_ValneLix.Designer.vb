<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AttendanceSheetReport_ValneLix
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

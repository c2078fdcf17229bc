<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AttendanceSheetReport_LanneNia
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

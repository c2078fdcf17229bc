<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AttendanceSheetReport_LandeVik
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AttendanceSheetReport_Dortadex
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AttendanceSheetReport_GARNEVIA
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

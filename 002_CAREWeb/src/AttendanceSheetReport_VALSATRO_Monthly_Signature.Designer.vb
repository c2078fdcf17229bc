<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AttendanceSheetReport_VALSATRO_Monthly_Signature
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

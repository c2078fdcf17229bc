''' <summary>
''' Summary description for AttendanceSheetReport_GARBEMEX.
''' </summary>
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AttendanceSheetReport_GARBEMEX
    Inherits GrapeCity.ActiveReports.SectionReport
End Class

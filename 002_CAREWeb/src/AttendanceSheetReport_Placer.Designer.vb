<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AttendanceSheetReport_Placer
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

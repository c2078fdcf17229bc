<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AttendanceSheetReport_DORVAVAN
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AttendanceSheetReport_TALREVAN_MonthlySignature_Old
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

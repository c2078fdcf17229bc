Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_SELVITOR
    Inherits GrapeCity.ActiveReports.SectionReport

#Region " ActiveReports Designer generated code "
#End Region
End Class

Partial Public Class AttendanceSheetReport_BrileBex
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

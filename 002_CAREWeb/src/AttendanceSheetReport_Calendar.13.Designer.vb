Partial Public Class AttendanceSheetReport_Calendar
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

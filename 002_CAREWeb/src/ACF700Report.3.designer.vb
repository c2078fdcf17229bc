Partial Public Class ACF700Report
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

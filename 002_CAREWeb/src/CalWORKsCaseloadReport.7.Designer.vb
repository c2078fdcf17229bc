Partial Public Class CalWORKsCaseloadReport
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

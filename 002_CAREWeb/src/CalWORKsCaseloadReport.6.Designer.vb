Partial Class CalWORKsCaseloadReport
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

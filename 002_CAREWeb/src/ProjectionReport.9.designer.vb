Partial Class ProjectionReport
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

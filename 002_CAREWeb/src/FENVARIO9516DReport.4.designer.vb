Partial Class FENVARIO9516DReport
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

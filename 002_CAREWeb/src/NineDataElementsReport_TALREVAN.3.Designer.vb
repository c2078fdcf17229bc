Partial Public Class NineDataElementsReport_TALREVAN
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

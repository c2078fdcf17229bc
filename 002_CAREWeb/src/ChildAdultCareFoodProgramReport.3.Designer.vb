Partial Public Class ChildAdultCareFoodProgramReport

    Inherits GrapeCity.ActiveReports.SectionReport

End Class

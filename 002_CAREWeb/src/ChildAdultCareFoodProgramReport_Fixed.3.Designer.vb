Partial Public Class ChildAdultCareFoodProgramReport_Fixed
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

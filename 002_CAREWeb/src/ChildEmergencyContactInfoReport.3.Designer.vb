Partial Public Class ChildEmergencyContactInfoReport
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

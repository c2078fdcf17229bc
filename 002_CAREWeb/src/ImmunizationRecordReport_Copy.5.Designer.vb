Partial Public Class ImmunizationRecordReport_Copy
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

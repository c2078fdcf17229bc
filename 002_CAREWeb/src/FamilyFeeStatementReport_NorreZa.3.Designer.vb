Partial Public Class FamilyFeeStatementReport_NorreZa
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

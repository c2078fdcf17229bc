Partial Public Class ChildCareServiceAgreementReport
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

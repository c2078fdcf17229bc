Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST114
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST111

    Inherits GrapeCity.ActiveReports.SectionReport

End Class

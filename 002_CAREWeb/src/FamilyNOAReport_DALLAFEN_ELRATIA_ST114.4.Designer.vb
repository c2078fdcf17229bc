Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST114
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

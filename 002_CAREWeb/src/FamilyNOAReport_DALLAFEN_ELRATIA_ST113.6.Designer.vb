Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

End Class

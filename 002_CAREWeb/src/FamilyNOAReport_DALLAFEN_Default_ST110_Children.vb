' Declares a class whose only own member passes disposal straight to its base class.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Public Class FamilyNOAReport_DALLAFEN_Default_ST110_Children

    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
End Class

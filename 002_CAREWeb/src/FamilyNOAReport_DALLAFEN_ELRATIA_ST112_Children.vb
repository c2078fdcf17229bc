' Builds this partial report class by calling InitializeComponent whenever a new instance is
' created.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST112_Children

    Public Sub New()
        InitializeComponent()
    End Sub
End Class

' Defines a GrapeCity ActiveReports section report whose constructor runs InitializeComponent as
' its only setup step.
Imports CAREData
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_ZENROVEX_DefaultOriginal_Eligibility
    Inherits SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class

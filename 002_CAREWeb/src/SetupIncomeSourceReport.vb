' Defines a report type whose constructor only runs InitializeComponent to set up its components.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class SetupIncomeSourceReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class CDD801BReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As PageHeader
    Private WithEvents Detail1 As Detail
    Private WithEvents PageFooter As PageFooter
End Class

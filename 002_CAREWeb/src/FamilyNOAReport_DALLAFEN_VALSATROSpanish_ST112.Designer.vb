Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_VALSATROSpanish_ST112

    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub


End Class

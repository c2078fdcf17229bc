' A GrapeCity ActiveReports section report with a Detail section, whose constructor runs
' InitializeComponent after the base report is built.
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'IDisposable
    Protected Overrides Sub Dispose(disposing As Boolean)
        ' Disposal passes straight to the base report.
        MyBase.Dispose(disposing)
    End Sub
End Class

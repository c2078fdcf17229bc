Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
End Class

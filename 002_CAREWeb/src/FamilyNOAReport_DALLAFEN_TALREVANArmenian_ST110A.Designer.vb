<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST110A
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
End Class

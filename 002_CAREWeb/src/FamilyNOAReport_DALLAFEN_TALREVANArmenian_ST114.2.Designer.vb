Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST114
  Inherits SectionReport

  Private WithEvents Detail1 As Detail

  Public Sub New()
    InitializeComponent()
  End Sub

  Protected Overrides Sub Dispose(disposing As Boolean)
    MyBase.Dispose(disposing)
  End Sub
End Class

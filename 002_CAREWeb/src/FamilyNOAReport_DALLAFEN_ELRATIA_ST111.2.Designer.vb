Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST111

  Inherits GrapeCity.ActiveReports.SectionReport

  Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

  Public Sub New()
    InitializeComponent()
  End Sub

  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    MyBase.Dispose(disposing)
  End Sub

End Class

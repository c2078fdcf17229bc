' Defines an ActiveReports section report whose constructor builds its layout through
' InitializeComponent and whose disposal is left entirely to the base report.
Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class

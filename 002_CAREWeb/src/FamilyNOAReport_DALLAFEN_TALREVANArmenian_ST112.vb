' An ActiveReports section report whose constructor runs InitializeComponent and whose disposal is
' left entirely to the base report.
Imports GrapeCity.ActiveReports
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST112
    Inherits SectionReport

    ''' <summary>
    ''' WithEvents lets Handles clauses catch this section's events.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class

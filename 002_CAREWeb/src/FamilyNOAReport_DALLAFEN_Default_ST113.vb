' A SectionReport subclass with one detail band; construction runs InitializeComponent and
' disposal is left to the base report.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Partial Public Class FamilyNOAReport_DALLAFEN_Default_ST113
    Inherits SectionReport

    ''' <summary>
    ''' WithEvents lets methods handle this band's events through Handles clauses.
    ''' </summary>
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
End Class

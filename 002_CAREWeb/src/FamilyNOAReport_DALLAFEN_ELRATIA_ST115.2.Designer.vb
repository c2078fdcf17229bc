Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

#Region "ActiveReport Designer generated code"
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

#End Region
End Class

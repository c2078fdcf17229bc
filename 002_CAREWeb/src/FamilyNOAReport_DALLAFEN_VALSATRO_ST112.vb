' Declares an ActiveReports section report with a Detail section, whose layout InitializeComponent
' builds when the report is constructed.
Partial Public Class FamilyNOAReport_DALLAFEN_VALSATRO_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Adds no cleanup of its own and leaves all disposal to the base SectionReport.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class

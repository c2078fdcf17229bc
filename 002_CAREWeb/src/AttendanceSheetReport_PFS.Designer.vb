Partial Public Class AttendanceSheetReport_PFS
    Inherits GrapeCity.ActiveReports.SectionReport
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class

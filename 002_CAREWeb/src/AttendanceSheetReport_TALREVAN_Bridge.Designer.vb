Partial Public Class AttendanceSheetReport_TALREVAN_Bridge
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
End Class

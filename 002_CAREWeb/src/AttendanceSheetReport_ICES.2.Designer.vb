Partial Class AttendanceSheetReport_ICES
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Active Reports Designer
    Dim WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
End Class

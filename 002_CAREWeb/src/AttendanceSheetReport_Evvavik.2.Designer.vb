Partial Public Class AttendanceSheetReport_Evvavik
    Inherits GrapeCity.ActiveReports.SectionReport
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    Public Sub New()
        'This call is required by the ActiveReports Designer
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub


End Class

Partial Class AttendanceSheetReport_DefaultMonthly
  Inherits GrapeCity.ActiveReports.SectionReport

  Public Sub New()
    InitializeComponent()
  End Sub

  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    MyBase.Dispose(disposing)
  End Sub

End Class

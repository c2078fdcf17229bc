' Defines an ActiveReports section report whose constructor runs InitializeComponent and whose
' Dispose only defers to the base report.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports CAREWeb.DataHelper
Partial Public Class AttendanceSheetReport_TALREVAN_MonthlySignature_Old
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class

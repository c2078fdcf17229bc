' ActiveReports section report that calls InitializeComponent on construction and leaves disposal
' to the base class.
Imports GrapeCity.ActiveReports

Partial Public Class AttendanceSheetReport_TALREVAN_DailySignature_Old
    Inherits SectionReport


    Public Sub New()
        MyBase.New()
        ' Runs after the base constructor, so the base report is already set up first.
        Me.InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
